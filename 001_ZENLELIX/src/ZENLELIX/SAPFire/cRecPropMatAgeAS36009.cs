/*
 * Wrapper for the native AS36009 time-dependent material record. It passes the pointer to
 * cRecPropMatAge as a NativeRecord88 and defines environment codes.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeAS36009 : cRecPropMatAge
{
	/// <summary>
	/// The codes start at 1 (EnvArid 1, EnvInterior 2, EnvTemperate 3, EnvTropical 4), so 0, the
	/// default, names no environment.
	/// </summary>
	public enum eTypeEnv
	{
		EnvArid = 1,
		EnvInterior,
		EnvTemperate,
		EnvTropical
	}

	private unsafe CaltaZa.RecPropMatAgeAS36009* wrappedObject;

	internal unsafe cRecPropMatAgeAS36009(CaltaZa.RecPropMatAgeAS36009* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeAS36009* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeAS36009*)pWrappedObject;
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
