/*
 * Wrapper for the native NZS31016 time-dependent material record, the record counterpart to the
 * cNZS31016 calculators that take a kTypeCement integer. It keeps its pointer in a typed field.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeNZS31016 : cRecPropMatAge
{
	/// <summary>
	/// The numbering matches the CebFip10 cement codes: x32_5N is 1 through x52_5R at 6.
	/// </summary>
	public enum eTypeCement
	{
		x32_5N = 1,
		x32_5R,
		x42_5N,
		x42_5R,
		x52_5N,
		x52_5R
	}

	private unsafe CaltaZa.RecPropMatAgeNZS31016* wrappedObject;

	internal unsafe cRecPropMatAgeNZS31016(CaltaZa.RecPropMatAgeNZS31016* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeNZS31016* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeNZS31016*)pWrappedObject;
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
