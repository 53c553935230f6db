/*
 * Wrapper for the native Euro204 time-dependent material record. It defines concrete-type and
 * cement-class codes and stores its pointer in a typed field that the accessor overrides read and
 * write.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeEuro204 : cRecPropMatAge
{
	/// <summary>
	/// ConcLC1618L is 1, ConcLC2022H is 2 and ConcNW is 3; 0 is unnamed.
	/// </summary>
	public enum eTypeConcrete
	{
		ConcLC1618L = 1,
		ConcLC2022H,
		ConcNW
	}

	/// <summary>
	/// CementClassR is 1, CementClassN is 2 and CementClassS is 3; 0 is unnamed.
	/// </summary>
	public enum eTypeCement
	{
		CementClassR = 1,
		CementClassN,
		CementClassS
	}

	private unsafe CaltaZa.RecPropMatAgeEuro204* wrappedObject;

	internal unsafe cRecPropMatAgeEuro204(CaltaZa.RecPropMatAgeEuro204* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeEuro204* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeEuro204*)pWrappedObject;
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
