namespace ZENLELIX.SAPFire;

public class cPropLinkDamperRingSpring : cPropLink
{
	private unsafe NativePropLinkDamperRingSpring* wrappedObject;

	internal unsafe cPropLinkDamperRingSpring(NativePropLinkDamperRingSpring* pObject)
		: base((NativePropLink*)pObject)
	{
	}

	protected unsafe NativePropLinkDamperRingSpring* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropLinkDamperRingSpring*)pWrappedObject;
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
