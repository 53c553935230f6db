/*
 * Wrapper for the native GL2000 time-dependent material record. It has no extra codes; it only
 * passes its pointer to cRecPropMatAge as a NativeRecord88 and routes pointer access through its
 * own typed field.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeGL2000 : cRecPropMatAge
{
	private unsafe CaltaZa.RecPropMatAgeGL2000* wrappedObject;

	internal unsafe cRecPropMatAgeGL2000(CaltaZa.RecPropMatAgeGL2000* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeGL2000* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeGL2000*)pWrappedObject;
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
