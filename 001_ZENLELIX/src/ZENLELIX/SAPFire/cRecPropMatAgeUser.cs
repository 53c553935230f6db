namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeUser : cRecPropMatAge
{
	private cNotionalSizeVariation notionalSizeVariationCreep;

	private cNotionalSizeVariation notionalSizeVariationShrinkage;

	private unsafe NativeRecPropMatAgeUser* wrappedObject;

	public cNotionalSizeVariation NotionalSizeVariationShrinkage
	{
		get
		{
			return notionalSizeVariationShrinkage;
		}
	}

	public cNotionalSizeVariation NotionalSizeVariationCreep
	{
		get
		{
			return notionalSizeVariationCreep;
		}
	}

	internal unsafe cRecPropMatAgeUser(NativeRecPropMatAgeUser* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe NativeRecPropMatAgeUser* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeRecPropMatAgeUser*)pWrappedObject;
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
