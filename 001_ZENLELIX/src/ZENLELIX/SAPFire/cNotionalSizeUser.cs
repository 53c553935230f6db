/*
 * Wrapper for a native user notional size. The constructor hands its pointer to cNotionalSize as
 * the parent type, and the accessor overrides route all untyped pointer access through this
 * class's typed field.
 */
namespace ZENLELIX.SAPFire;

public class cNotionalSizeUser : cNotionalSize
{
	private unsafe CaltaZa.NotionalSizeUser* wrappedObject;

	internal unsafe cNotionalSizeUser(CaltaZa.NotionalSizeUser* pObject)
		: base((CaltaZa.NotionalSize*)pObject)
	{
	}

	protected unsafe CaltaZa.NotionalSizeUser* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.NotionalSizeUser*)pWrappedObject;
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			base.Dispose(true);
		}
		else
		{
			base.Dispose(false);
		}
	}
}
