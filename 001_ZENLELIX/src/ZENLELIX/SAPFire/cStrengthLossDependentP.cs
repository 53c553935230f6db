namespace ZENLELIX.SAPFire;

public class cStrengthLossDependentP : cStrengthLoss
{
	private unsafe NativeStrengthLossDependentP* wrappedObject;

	internal unsafe cStrengthLossDependentP(NativeStrengthLossDependentP* pObject)
		: base((NativeStrengthLoss*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeStrengthLossDependentP* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeStrengthLossDependentP*)pWrappedObject;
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
