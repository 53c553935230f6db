namespace ZENLELIX.SAPFire;

public class cPropHingePf3DPMMSteel : cPropHingePf3DPMM
{
	private unsafe NativePropHingePf3DPMMSteel* wrappedObject;

	internal unsafe cPropHingePf3DPMMSteel(NativePropHingePf3DPMMSteel* pObject)
		: base((NativePropHingePf3DPMM*)pObject)
	{
	}

	protected unsafe NativePropHingePf3DPMMSteel* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropHingePf3DPMMSteel*)pWrappedObject;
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
