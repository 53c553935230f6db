namespace ZENLELIX.SAPFire;

public class cNSShellReleaseEdgeStiff : cNamedSet
{
	private unsafe NativeNSShellReleaseEdgeStiff* wrappedObject;

	internal unsafe cNSShellReleaseEdgeStiff(NativeNSShellReleaseEdgeStiff* pObject)
		: base((NativeNamedSet*)pObject)
	{
	}

	protected unsafe NativeNSShellReleaseEdgeStiff* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeNSShellReleaseEdgeStiff*)pWrappedObject;
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			base.Dispose(true);
		}
		else
		{
			base.Dispose(false);
		}
	}
}
