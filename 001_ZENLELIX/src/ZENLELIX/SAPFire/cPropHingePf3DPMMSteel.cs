/*
 * Steel-material Pf3DPMM hinge wrapper. Its accessor overrides make the parent's getCastObject,
 * which goes through getWrappedObject, resolve to the pointer stored here rather than in a parent
 * field.
 */
namespace ZENLELIX.SAPFire;

public class cPropHingePf3DPMMSteel : cPropHingePf3DPMM
{
	private unsafe CaltaZa.PropHingePf3DPMMSteel* wrappedObject;

	internal unsafe cPropHingePf3DPMMSteel(CaltaZa.PropHingePf3DPMMSteel* pObject)
		: base((CaltaZa.PropHingePf3DPMM*)pObject)
	{
	}

	protected unsafe CaltaZa.PropHingePf3DPMMSteel* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropHingePf3DPMMSteel*)pWrappedObject;
	}

	/// <summary>
	/// Both branches pass the flag straight through to cPropHingePf3DPMM.
	/// </summary>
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
