/*
 * Wrapper for the native FrictPend3 isolator link property. The pointer passes to cPropLink at
 * construction, and afterwards getWrappedObject and setWrappedObject work on this class's own
 * typed field.
 */
namespace ZENLELIX.SAPFire;

public class cPropLinkIsolatorFrictPend3 : cPropLink
{
	private unsafe CaltaZa.PropLinkIsolatorFrictPend3* wrappedObject;

	internal unsafe cPropLinkIsolatorFrictPend3(CaltaZa.PropLinkIsolatorFrictPend3* pObject)
		: base((CaltaZa.PropLink*)pObject)
	{
	}

	protected unsafe CaltaZa.PropLinkIsolatorFrictPend3* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropLinkIsolatorFrictPend3*)pWrappedObject;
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
