namespace ZENLELIX.SAPFire;

public class cPropLinkDamperLinearExp : cPropLink
{
	private unsafe NativePropLinkDamperLinearExp* wrappedObject;

	internal unsafe cPropLinkDamperLinearExp(NativePropLinkDamperLinearExp* pObject)
		: base((NativePropLink*)pObject)
	{
	}

	protected unsafe NativePropLinkDamperLinearExp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropLinkDamperLinearExp*)pWrappedObject;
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
