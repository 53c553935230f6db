/*
 * Wrapper for the native ring-spring damper link property under cPropLink. The untyped accessor
 * overrides store and return the pointer in this class's typed field, and Dispose defers entirely
 * to the parent.
 */
namespace ZENLELIX.SAPFire;

public class cPropLinkDamperRingSpring : cPropLink
{
	private unsafe CaltaZa.PropLinkDamperRingSpring* wrappedObject;

	internal unsafe cPropLinkDamperRingSpring(CaltaZa.PropLinkDamperRingSpring* pObject)
		: base((CaltaZa.PropLink*)pObject)
	{
	}

	protected unsafe CaltaZa.PropLinkDamperRingSpring* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropLinkDamperRingSpring*)pWrappedObject;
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
