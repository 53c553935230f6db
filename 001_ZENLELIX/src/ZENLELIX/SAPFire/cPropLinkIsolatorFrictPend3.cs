namespace ZENLELIX.SAPFire;

public class cPropLinkIsolatorFrictPend3 : cPropLink
{
	private unsafe NativePropLinkIsolatorFrictPend3* wrappedObject;

	internal unsafe cPropLinkIsolatorFrictPend3(NativePropLinkIsolatorFrictPend3* pObject)
		: base((NativePropLink*)pObject)
	{
	}

	protected unsafe NativePropLinkIsolatorFrictPend3* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropLinkIsolatorFrictPend3*)pWrappedObject;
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
