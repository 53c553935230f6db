/*
 * Abstract base for named-set wrappers. It forwards the native pointer to cTaggedObject and
 * reinterprets whatever getWrappedObject returns, as overridden by subclasses, as a
 * CaltaZa.NamedSet pointer.
 */
namespace ZENLELIX.SAPFire;

public abstract class cNamedSet : cTaggedObject
{
	internal unsafe cNamedSet(CaltaZa.NamedSet* pObject)
		: base((ValueRecord88*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.NamedSet* getCastObject()
	{
		return (CaltaZa.NamedSet*)getWrappedObject();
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
