/*
 * Strength-loss wrapper for the DependentP variant. It stores its pointer in a typed field through
 * the accessor overrides, so the inherited cast accessor resolves to it.
 */
namespace ZENLELIX.SAPFire;

public class cStrengthLossDependentP : cStrengthLoss
{
	private unsafe CaltaZa.StrengthLossDependentP* wrappedObject;

	internal unsafe cStrengthLossDependentP(CaltaZa.StrengthLossDependentP* pObject)
		: base((CaltaZa.StrengthLoss*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.StrengthLossDependentP* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.StrengthLossDependentP*)pWrappedObject;
	}

	/// <summary>
	/// On the explicit path the order is this class's ReleaseResources, then cStrengthLoss's, then
	/// cObject's Dispose, and each finally keeps the chain going if a hook throws.
	/// </summary>
	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			try
			{
				ReleaseResources();
			}
			finally
			{
				base.Dispose(true);
			}
		}
		else
		{
			base.Dispose(false);
		}
	}
}
