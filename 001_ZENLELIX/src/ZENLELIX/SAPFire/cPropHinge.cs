/*
 * Abstract base for hinge property wrappers under cProperty. Its Dispose runs the private
 * ReleaseResources hook before base disposal, and only on the explicit path, not from a finalizer.
 */
namespace ZENLELIX.SAPFire;

public abstract class cPropHinge : cProperty
{
	internal unsafe cPropHinge(CaltaZa.PropHinge* pObject)
		: base((CaltaZa.Property*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.PropHinge* getCastObject()
	{
		return (CaltaZa.PropHinge*)getWrappedObject();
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
