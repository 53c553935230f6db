namespace ZENLELIX.SAPFire;

public class cRecPropMatFreqSSI : cRecPropMaterial
{
	public enum eTypeSSI
	{
		None,
		Const,
		StrainDepUser
	}

	private unsafe NativeRecPropMatFreqSSI* wrappedObject;

	internal unsafe cRecPropMatFreqSSI(NativeRecPropMatFreqSSI* pObject)
		: base((NativeRecord32*)pObject)
	{
	}

	protected unsafe NativeRecPropMatFreqSSI* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativeRecPropMatFreqSSI*)pWrappedObject;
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
