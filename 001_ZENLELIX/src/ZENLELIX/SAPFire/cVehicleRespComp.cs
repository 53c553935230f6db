namespace ZENLELIX.SAPFire;

public abstract class cVehicleRespComp : cObject
{
	public enum eType
	{
		SuperMomNeg,
		IntSupp,
		SuperMom
	}

	private unsafe NativeVehicleRespComp* wrappedObject;

	internal unsafe cVehicleRespComp(NativeVehicleRespComp* pObject)
		: base((NativeObject*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeVehicleRespComp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeVehicleRespComp*)pWrappedObject;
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
