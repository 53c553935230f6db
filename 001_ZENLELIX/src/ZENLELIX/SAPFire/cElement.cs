namespace ZENLELIX.SAPFire;

public abstract class cElement : cTaggedObject
{
	internal unsafe cElement(NativeElement* pObject)
		: base((ValueRecord88*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe NativeElement* getCastObject()
	{
		return (NativeElement*)getWrappedObject();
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
