/*
 * Wrapper for a native user-defined time-dependent material record. It exposes separate
 * notional-size variation objects for creep and for shrinkage, typed as the abstract
 * cNotionalSizeVariation, so either may hold a subclass such as cNotionalSizeVariationEquation1.
 * The native pointer lives in this class's typed field through the accessor overrides.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeUser : cRecPropMatAge
{
	/// <summary>
	/// The creep and shrinkage variations are independent fields, so the same instance is not
	/// implied for both.
	/// </summary>
	private cNotionalSizeVariation notionalSizeVariationCreep;

	private cNotionalSizeVariation notionalSizeVariationShrinkage;

	private unsafe CaltaZa.RecPropMatAgeUser* wrappedObject;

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

	internal unsafe cRecPropMatAgeUser(CaltaZa.RecPropMatAgeUser* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeUser* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeUser*)pWrappedObject;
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
