/*
 * Wrapper for the native Aci209r92 time-dependent material record, with a curing-type code. The
 * typed pointer field backs both the accessor overrides and getCastObject.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeAci209r92 : cRecPropMatAge
{
	/// <summary>
	/// Moist is 1 and Steam is 2; there is no zero member, so an unset value matches neither.
	/// </summary>
	public enum eTypeCuringConc
	{
		Moist = 1,
		Steam = 2
	}

	private unsafe CaltaZa.RecPropMatAgeAci209r92* wrappedObject;

	internal unsafe cRecPropMatAgeAci209r92(CaltaZa.RecPropMatAgeAci209r92* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeAci209r92* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeAci209r92*)pWrappedObject;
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
