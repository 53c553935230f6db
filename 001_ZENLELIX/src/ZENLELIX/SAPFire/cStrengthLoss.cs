namespace ZENLELIX.SAPFire;

public abstract class cStrengthLoss : cObject
{
	internal unsafe cStrengthLoss(NativeStrengthLoss* pObject)
		: base((NativeObject*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeStrengthLoss* getCastObject()
	{
		return (NativeStrengthLoss*)getWrappedObject();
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
