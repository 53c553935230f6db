namespace ZENLELIX.SAPFire;

public class cNotionalSizeMaterial : cNotionalSize
{
	private unsafe NativeNotionalSizeMaterial* wrappedObject;

	internal unsafe cNotionalSizeMaterial(NativeNotionalSizeMaterial* pObject)
		: base((NativeNotionalSize*)pObject)
	{
	}

	protected unsafe NativeNotionalSizeMaterial* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeNotionalSizeMaterial*)pWrappedObject;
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
