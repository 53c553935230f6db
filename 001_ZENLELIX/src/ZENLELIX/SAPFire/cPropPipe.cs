namespace ZENLELIX.SAPFire;

public abstract class cPropPipe : cProperty
{
	internal unsafe cPropPipe(global::NativeHandle2* nativeObject)
		: base((global::NativeProperty*)nativeObject)
	{
	}

	private void ReleaseManaged()
	{
	}

	protected unsafe global::NativeHandle2* getCastObject()
	{
		return (global::NativeHandle2*)base.getWrappedObject();
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			try
			{
				ReleaseManaged();
			}
			finally
			{
				base.Dispose(disposing: true);
			}
		}
		else
		{
			base.Dispose(disposing: false);
		}
	}
}
