/*
 * Wrapper for a native shell element below cElement. It exposes local 2D axes and
 * temperature-material objects, defines edge-release and response-component codes, and routes
 * pointer access through its own typed field. On the explicit path its Dispose runs its own
 * ReleaseResources, then cElement's Dispose, which runs cElement's private hook.
 */
namespace ZENLELIX.SAPFire;

public class cShell : cElement
{
	/// <summary>
	/// Implicit 0 to 3, with Both as 3 after StartNode 1 and EndNode 2.
	/// </summary>
	public enum eTypeReleaseEdge
	{
		None,
		StartNode,
		EndNode,
		Both
	}

	/// <summary>
	/// Members take implicit values 0 to 15 in declaration order; for example, M11 is 3 and S23Ave
	/// is 15. Inserting or reordering members would change every later code.
	/// </summary>
	public enum eTypeResponse
	{
		F11,
		F22,
		F12,
		M11,
		M22,
		M12,
		V13,
		V23,
		S11Top,
		S22Top,
		S12Top,
		S11Bot,
		S22Bot,
		S12Bot,
		S13Ave,
		S23Ave
	}

	private cTemperatureMaterial temperatureMaterial;

	private cLocalAxes2D localAxes2D;

	private unsafe CaltaZa.Shell* wrappedObject;

	public cLocalAxes2D LocalAxes2D
	{
		get
		{
			return localAxes2D;
		}
	}

	public cTemperatureMaterial TemperatureMaterial
	{
		get
		{
			return temperatureMaterial;
		}
	}

	internal unsafe cShell(CaltaZa.Shell* pObject)
		: base((CaltaZa.Element*)pObject)
	{
	}

	private void ReleaseResources()
	{
	}

	protected unsafe CaltaZa.Shell* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.Shell*)pWrappedObject;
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
