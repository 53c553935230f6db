namespace ZENLELIX.SAPFire;

public class cStrengthLossIndependent : cStrengthLoss
{
	private unsafe NativeStrengthLossIndependent* wrappedObject;

	internal unsafe cStrengthLossIndependent(NativeStrengthLossIndependent* pObject)
		: base((NativeStrengthLoss*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeStrengthLossIndependent* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeStrengthLossIndependent*)pWrappedObject;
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
