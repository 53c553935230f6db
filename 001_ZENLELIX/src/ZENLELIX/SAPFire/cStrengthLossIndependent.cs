/*
 * Strength-loss wrapper for the Independent variant. It passes its pointer to cStrengthLoss and
 * keeps it in a typed field that getWrappedObject and setWrappedObject share.
 */
namespace ZENLELIX.SAPFire;

public class cStrengthLossIndependent : cStrengthLoss
{
	private unsafe CaltaZa.StrengthLossIndependent* wrappedObject;

	internal unsafe cStrengthLossIndependent(CaltaZa.StrengthLossIndependent* pObject)
		: base((CaltaZa.StrengthLoss*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.StrengthLossIndependent* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.StrengthLossIndependent*)pWrappedObject;
	}

	/// <summary>
	/// Explicit disposal runs this class's private hook first, then the one in cStrengthLoss, then
	/// cObject's Dispose. A finalizer call skips both hooks.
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
