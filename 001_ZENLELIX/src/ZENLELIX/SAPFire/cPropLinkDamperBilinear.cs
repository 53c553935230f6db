/*
 * Wrapper for the native bilinear damper link property. The constructor forwards the pointer to
 * cPropLink as its parent type, and all typed and untyped pointer access reads this class's
 * private field.
 */
namespace ZENLELIX.SAPFire;

public class cPropLinkDamperBilinear : cPropLink
{
	private unsafe CaltaZa.PropLinkDamperBilinear* wrappedObject;

	internal unsafe cPropLinkDamperBilinear(CaltaZa.PropLinkDamperBilinear* pObject)
		: base((CaltaZa.PropLink*)pObject)
	{
	}

	protected unsafe CaltaZa.PropLinkDamperBilinear* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropLinkDamperBilinear*)pWrappedObject;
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
