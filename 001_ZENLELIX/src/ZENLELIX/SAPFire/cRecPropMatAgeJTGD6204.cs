namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeJTGD6204 : cRecPropMatAge
{
	private unsafe NativeRecPropMatAgeJTGD6204* wrappedObject;

	internal unsafe cRecPropMatAgeJTGD6204(NativeRecPropMatAgeJTGD6204* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe NativeRecPropMatAgeJTGD6204* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeRecPropMatAgeJTGD6204*)pWrappedObject;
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
