namespace ZENLELIX.SAPFire;

public abstract class cNotionalSizeVariation : cObject
{
	internal unsafe cNotionalSizeVariation(NativeNotionalSizeVariation* pObject)
		: base((NativeObject*)pObject)
	{
	}

	protected unsafe NativeNotionalSizeVariation* getCastObject()
	{
		return (NativeNotionalSizeVariation*)getWrappedObject();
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
