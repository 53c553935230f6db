namespace ZENLELIX.SAPFire;

public abstract class cPropHinge : cProperty
{
	internal unsafe cPropHinge(NativePropHinge* pObject)
		: base((NativeProperty*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativePropHinge* getCastObject()
	{
		return (NativePropHinge*)getWrappedObject();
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
