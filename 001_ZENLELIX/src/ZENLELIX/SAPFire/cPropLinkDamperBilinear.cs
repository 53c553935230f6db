namespace ZENLELIX.SAPFire;

public class cPropLinkDamperBilinear : cPropLink
{
	private unsafe NativePropLinkDamperBilinear* wrappedObject;

	internal unsafe cPropLinkDamperBilinear(NativePropLinkDamperBilinear* pObject)
		: base((NativePropLink*)pObject)
	{
	}

	protected unsafe NativePropLinkDamperBilinear* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropLinkDamperBilinear*)pWrappedObject;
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
