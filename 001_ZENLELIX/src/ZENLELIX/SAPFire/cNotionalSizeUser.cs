namespace ZENLELIX.SAPFire;

public class cNotionalSizeUser : cNotionalSize
{
	private unsafe NativeNotionalSizeUser* wrappedObject;

	internal unsafe cNotionalSizeUser(NativeNotionalSizeUser* pObject)
		: base((NativeNotionalSize*)pObject)
	{
	}

	protected unsafe NativeNotionalSizeUser* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeNotionalSizeUser*)pWrappedObject;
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
