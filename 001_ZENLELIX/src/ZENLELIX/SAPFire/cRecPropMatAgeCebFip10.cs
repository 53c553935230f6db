/*
 * Wrapper for the native CebFip10 time-dependent material record. It defines lightweight-concrete
 * grade and cement-class codes and keeps its pointer in a typed field reached through the accessor
 * overrides.
 */
namespace ZENLELIX.SAPFire;

public class cRecPropMatAgeCebFip10 : cRecPropMatAge
{
	/// <summary>
	/// Implicit 0 to 2: None is 0, so the default means no lightweight grade.
	/// </summary>
	public enum eGradeLightConc
	{
		None,
		LC8toLC16,
		LC20toLC80
	}

	/// <summary>
	/// Explicit start at 1: x32_5N is 1 through x52_5R at 6, with N and R alternating, so x42_5R is
	/// 4.
	/// </summary>
	public enum eTypeCement
	{
		x32_5N = 1,
		x32_5R,
		x42_5N,
		x42_5R,
		x52_5N,
		x52_5R
	}

	private unsafe CaltaZa.RecPropMatAgeCebFip10* wrappedObject;

	internal unsafe cRecPropMatAgeCebFip10(CaltaZa.RecPropMatAgeCebFip10* pObject)
		: base((NativeRecord88*)pObject)
	{
	}

	protected unsafe CaltaZa.RecPropMatAgeCebFip10* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.RecPropMatAgeCebFip10*)pWrappedObject;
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
