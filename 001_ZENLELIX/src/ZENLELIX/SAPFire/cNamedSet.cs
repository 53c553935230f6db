namespace ZENLELIX.SAPFire;

public abstract class cNamedSet : cTaggedObject
{
	internal unsafe cNamedSet(NativeNamedSet* pObject)
		: base((ValueRecord88*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeNamedSet* getCastObject()
	{
		return (NativeNamedSet*)getWrappedObject();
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
