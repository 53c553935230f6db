/*
 * Wraps a native PropPipe pointer. The constructor passes it to cProperty as a Property pointer,
 * and getCastObject casts the wrapped pointer back.
 */
namespace ZENLELIX.SAPFire;

public abstract class cPropPipe : cProperty
{
	internal unsafe cPropPipe(global::CaltaZa.PropPipe* nativeObject)
		: base((global::CaltaZa.Property*)nativeObject)
	{
	}

	private void ReleaseManaged()
	{
	}

	protected unsafe global::CaltaZa.PropPipe* getCastObject()
	{
		return (global::CaltaZa.PropPipe*)base.getWrappedObject();
	}

	protected override void Dispose(bool disposing)
	{
		if (disposing)
		{
			// The finally block makes sure base disposal still runs if managed release throws.
			try
			{
				ReleaseManaged();
			}
			finally
			{
				base.Dispose(disposing: true);
			}
		}
		else
		{
			base.Dispose(disposing: false);
		}
	}
}
