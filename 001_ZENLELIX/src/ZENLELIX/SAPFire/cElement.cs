/*
 * Abstract base for native element wrappers. It passes the element pointer up to cTaggedObject and
 * gives it back as a typed CaltaZa.Element pointer.
 */
namespace ZENLELIX.SAPFire;

public abstract class cElement : cTaggedObject
{
	internal unsafe cElement(CaltaZa.Element* pObject)
		: base((ValueRecord88*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.Element* getCastObject()
	{
		return (CaltaZa.Element*)getWrappedObject();
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			// The try/finally makes base disposal run even if ReleaseResources throws.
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
