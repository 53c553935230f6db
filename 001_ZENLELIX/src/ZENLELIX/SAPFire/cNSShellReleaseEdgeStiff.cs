/*
 * Typed wrapper for a native shell edge-release stiffness named set. It keeps its own pointer
 * field and overrides the untyped accessors, so cNamedSet.getCastObject, which calls
 * getWrappedObject, reads this field.
 */
namespace ZENLELIX.SAPFire;

public class cNSShellReleaseEdgeStiff : cNamedSet
{
	private unsafe CaltaZa.NSShellReleaseEdgeStiff* wrappedObject;

	/// <summary>
	/// The same pointer goes up to cNamedSet, reinterpreted as the parent native type.
	/// </summary>
	internal unsafe cNSShellReleaseEdgeStiff(CaltaZa.NSShellReleaseEdgeStiff* pObject)
		: base((CaltaZa.NamedSet*)pObject)
	{
	}

	protected unsafe CaltaZa.NSShellReleaseEdgeStiff* getCastObject()
	{
		return wrappedObject;
	}

	protected override unsafe void* getWrappedObject()
	{
		return wrappedObject;
	}

	protected override unsafe void setWrappedObject(void* pWrappedObject)
	{
		wrappedObject = (CaltaZa.NSShellReleaseEdgeStiff*)pWrappedObject;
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
