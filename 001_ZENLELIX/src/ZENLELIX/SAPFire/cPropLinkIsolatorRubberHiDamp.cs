/*
 * Wrapper for the native high-damping rubber isolator link property. It adds a stiffness-type code
 * and keeps the native pointer in its own typed field through the accessor overrides.
 */
namespace ZENLELIX.SAPFire;

public class cPropLinkIsolatorRubberHiDamp : cPropLink
{
	/// <summary>
	/// Implicit values: Elastic is 0 and IncrSecant is 1, so the default value means Elastic.
	/// </summary>
	public enum eTypeStiff
	{
		Elastic,
		IncrSecant
	}

	private unsafe CaltaZa.PropLinkIsolatorRubberHiDamp* wrappedObject;

	internal unsafe cPropLinkIsolatorRubberHiDamp(CaltaZa.PropLinkIsolatorRubberHiDamp* pObject)
		: base((CaltaZa.PropLink*)pObject)
	{
	}

	protected unsafe CaltaZa.PropLinkIsolatorRubberHiDamp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropLinkIsolatorRubberHiDamp*)pWrappedObject;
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
