/*
 * Abstract base for notional-size variation wrappers, which cRecPropMatAgeUser holds for creep and
 * shrinkage. It casts the wrapped pointer supplied by a subclass to CaltaZa.NotionalSizeVariation.
 */
namespace ZENLELIX.SAPFire;

public abstract class cNotionalSizeVariation : cObject
{
	internal unsafe cNotionalSizeVariation(CaltaZa.NotionalSizeVariation* pObject)
		: base((CaltaZa.Object*)pObject)
	{
	}

	protected unsafe CaltaZa.NotionalSizeVariation* getCastObject()
	{
		return (CaltaZa.NotionalSizeVariation*)getWrappedObject();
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
