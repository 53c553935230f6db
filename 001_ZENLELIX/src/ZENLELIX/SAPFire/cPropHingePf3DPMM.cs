/*
 * Abstract base for Pf3DPMM hinge properties, with concrete and steel subclasses. It adds
 * curve-type and action-deformation codes and read-only access to the strength loss, cyclic
 * degradation and deformation capacity objects.
 */
namespace ZENLELIX.SAPFire;

public abstract class cPropHingePf3DPMM : cPropHinge
{
	/// <summary>
	/// The values are explicit: EPP is 1 and Trilinear is 3, so 0 and 2 name no member, and
	/// default(eTypeCurve) is not a listed value.
	/// </summary>
	public enum eTypeCurve
	{
		EPP = 1,
		Trilinear = 3
	}

	/// <summary>
	/// The single member is fixed at 3, matching no implicit position.
	/// </summary>
	public enum eTypeActionDeformation
	{
		MomentRotation = 3
	}

	private cStrengthLoss strengthLoss;

	private cCyclicDegradation cyclicDegradation;

	private cCapacityDeform capacityDeform;

	private unsafe CaltaZa.PropHingePf3DPMM* wrappedObject;

	public cStrengthLoss StrengthLoss
	{
		get
		{
			return strengthLoss;
		}
	}

	public cCyclicDegradation CyclicDegradation
	{
		get
		{
			return cyclicDegradation;
		}
	}

	public cCapacityDeform CapacityDeform
	{
		get
		{
			return capacityDeform;
		}
	}

	internal unsafe cPropHingePf3DPMM(CaltaZa.PropHingePf3DPMM* pObject)
		: base((CaltaZa.PropHinge*)pObject)
	{
	}

	protected unsafe CaltaZa.PropHingePf3DPMM* getCastObject()
	{
		return (CaltaZa.PropHingePf3DPMM*)getWrappedObject();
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
