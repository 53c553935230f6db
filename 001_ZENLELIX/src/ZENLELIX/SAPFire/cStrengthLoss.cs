/*
 * Abstract base for strength-loss wrappers used by Pf3DPMM hinges. It reinterprets the
 * subclass-supplied wrapped pointer as CaltaZa.StrengthLoss and runs its private release hook only
 * on explicit disposal.
 */
namespace ZENLELIX.SAPFire;

public abstract class cStrengthLoss : cObject
{
	internal unsafe cStrengthLoss(CaltaZa.StrengthLoss* pObject)
		: base((CaltaZa.Object*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.StrengthLoss* getCastObject()
	{
		return (CaltaZa.StrengthLoss*)getWrappedObject();
	}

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
