/*
 * Concrete-material Pf3DPMM hinge wrapper. The inherited getCastObject calls the overridden
 * getWrappedObject, so both levels see this class's private pointer field, which setWrappedObject
 * assigns.
 */
namespace ZENLELIX.SAPFire;

public class cPropHingePf3DPMMConcrete : cPropHingePf3DPMM
{
	private unsafe CaltaZa.PropHingePf3DPMMConcrete* wrappedObject;

	internal unsafe cPropHingePf3DPMMConcrete(CaltaZa.PropHingePf3DPMMConcrete* pObject)
		: base((CaltaZa.PropHingePf3DPMM*)pObject)
	{
	}

	protected unsafe CaltaZa.PropHingePf3DPMMConcrete* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.PropHingePf3DPMMConcrete*)pWrappedObject;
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
