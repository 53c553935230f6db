/*
 * Wrapper for the native LinearExp damper link property. Its get and set overrides make this
 * class's typed field the single place the native pointer is held, and getCastObject returns it as
 * the derived type.
 */
namespace ZENLELIX.SAPFire;

public class cPropLinkDamperLinearExp : cPropLink
{
	private unsafe CaltaZa.PropLinkDamperLinearExp* wrappedObject;

	internal unsafe cPropLinkDamperLinearExp(CaltaZa.PropLinkDamperLinearExp* pObject)
		: base((CaltaZa.PropLink*)pObject)
	{
	}

	protected unsafe CaltaZa.PropLinkDamperLinearExp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropLinkDamperLinearExp*)pWrappedObject;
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
