/*
 * Wrapper for the native JTGD6204 time-dependent material record. The constructor passes the
 * pointer to cRecPropMatAge, and later typed and untyped access both go through this class's
 * private field.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeJTGD6204 : cRecPropMatAge
{
	private unsafe CaltaZa.RecPropMatAgeJTGD6204* wrappedObject;

	internal unsafe cRecPropMatAgeJTGD6204(CaltaZa.RecPropMatAgeJTGD6204* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeJTGD6204* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeJTGD6204*)pWrappedObject;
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
