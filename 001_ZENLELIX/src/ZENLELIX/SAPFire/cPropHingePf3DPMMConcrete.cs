namespace ZENLELIX.SAPFire;

public class cPropHingePf3DPMMConcrete : cPropHingePf3DPMM
{
	private unsafe NativePropHingePf3DPMMConcrete* wrappedObject;

	internal unsafe cPropHingePf3DPMMConcrete(NativePropHingePf3DPMMConcrete* pObject)
		: base((NativePropHingePf3DPMM*)pObject)
	{
	}

	protected unsafe NativePropHingePf3DPMMConcrete* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropHingePf3DPMMConcrete*)pWrappedObject;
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
