namespace ZENLELIX.SAPFire;

public class cPropLinkIsolatorRubberHiDamp : cPropLink
{
	public enum eTypeStiff
	{
		Elastic,
		IncrSecant
	}

	private unsafe NativePropLinkIsolatorRubberHiDamp* wrappedObject;

	internal unsafe cPropLinkIsolatorRubberHiDamp(NativePropLinkIsolatorRubberHiDamp* pObject)
		: base((NativePropLink*)pObject)
	{
	}

	protected unsafe NativePropLinkIsolatorRubberHiDamp* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return (void*)wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (NativePropLinkIsolatorRubberHiDamp*)pWrappedObject;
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
