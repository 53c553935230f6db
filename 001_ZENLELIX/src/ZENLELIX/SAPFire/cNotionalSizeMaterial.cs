/*
 * Wrapper for a native material-based notional size, a cNotionalSize subtype. Its pointer lives in
 * a private typed field that the getWrappedObject and setWrappedObject overrides read and write,
 * and getCastObject returns that field without a cast.
 */
namespace ZENLELIX.SAPFire;

public class cNotionalSizeMaterial : cNotionalSize
{
	private unsafe CaltaZa.NotionalSizeMaterial* wrappedObject;

	internal unsafe cNotionalSizeMaterial(CaltaZa.NotionalSizeMaterial* pObject)
		: base((CaltaZa.NotionalSize*)pObject)
	{
	}

	protected unsafe CaltaZa.NotionalSizeMaterial* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.NotionalSizeMaterial*)pWrappedObject;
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
