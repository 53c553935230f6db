/*
 * The concrete notional-size variation wrapper. Its overrides make the inherited
 * cNotionalSizeVariation.getCastObject return this class's own pointer field, reinterpreted as the
 * base type.
 */
namespace ZENLELIX.SAPFire;

public class cNotionalSizeVariationEquation1 : cNotionalSizeVariation
{
	private unsafe CaltaZa.NotionalSizeVariationEquation1* wrappedObject;

	internal unsafe cNotionalSizeVariationEquation1(CaltaZa.NotionalSizeVariationEquation1* pObject)
		: base((CaltaZa.NotionalSizeVariation*)pObject)
	{
	}

	protected unsafe CaltaZa.NotionalSizeVariationEquation1* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.NotionalSizeVariationEquation1*)pWrappedObject;
	}

	/// <summary>
	/// Both branches forward the flag unchanged; the class adds no release step of its own.
	/// </summary>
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
