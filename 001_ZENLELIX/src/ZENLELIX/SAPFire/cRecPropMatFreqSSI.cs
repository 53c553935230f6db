/*
 * Wrapper for the native frequency-dependent SSI material record, a cRecPropMaterial passed up as
 * a NativeRecord32 rather than the NativeRecord88 used by the age records. It keeps its pointer in
 * a typed field.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatFreqSSI : cRecPropMaterial
{
	/// <summary>
	/// Implicit 0 to 2: None is 0, Const is 1 and StrainDepUser is 2.
	/// </summary>
	public enum eTypeSSI
	{
		None,
		Const,
		StrainDepUser
	}

	private unsafe CaltaZa.RecPropMatFreqSSI* wrappedObject;

	internal unsafe cRecPropMatFreqSSI(CaltaZa.RecPropMatFreqSSI* pObject)
		: base((NativeRecord32*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatFreqSSI* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatFreqSSI*)pWrappedObject;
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
