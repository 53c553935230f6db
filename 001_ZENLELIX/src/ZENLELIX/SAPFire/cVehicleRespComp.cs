/*
 * Abstract wrapper for native vehicle response components under cObject. Unlike the other abstract
 * bases, it holds the typed pointer field and overrides both accessors itself, and it defines the
 * component-type code.
 */
namespace ZENLELIX.SAPFire;

public abstract class cVehicleRespComp : cObject
{
	/// <summary>
	/// Implicit 0 to 2: SuperMomNeg is 0, IntSupp is 1 and SuperMom is 2.
	/// </summary>
	public enum eType
	{
		SuperMomNeg,
		IntSupp,
		SuperMom
	}

	private unsafe CaltaZa.VehicleRespComp* wrappedObject;

	internal unsafe cVehicleRespComp(CaltaZa.VehicleRespComp* pObject)
		: base((CaltaZa.Object*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.VehicleRespComp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.VehicleRespComp*)pWrappedObject;
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			try
			{
				ReleaseResources();
			}
			finally
			{
				base.Dispose(true);
			}
		}
		else
		{
			base.Dispose(false);
		}
	}
}
