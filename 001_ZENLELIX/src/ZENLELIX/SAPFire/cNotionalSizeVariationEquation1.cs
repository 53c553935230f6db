namespace ZENLELIX.SAPFire;

public class cNotionalSizeVariationEquation1 : cNotionalSizeVariation
{
	private unsafe NativeNotionalSizeVariationEquation1* wrappedObject;

	internal unsafe cNotionalSizeVariationEquation1(NativeNotionalSizeVariationEquation1* pObject)
		: base((NativeNotionalSizeVariation*)pObject)
	{
	}

	protected unsafe NativeNotionalSizeVariationEquation1* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeNotionalSizeVariationEquation1*)pWrappedObject;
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
