/*
 * Runs a native facet check on a PMM surface and returns an error code and value through ref
 * parameters; any failure is wrapped in cException.
 */
using System;
namespace ZENLELIX.SAPFire.Utility;

public class cPMMSurface
{
	public static void CheckFacet(ref int nInteract, ref int nPointSurf, ref int nCurveSurf, ref int kTypeFacets, double[] rSurfRA3, ref double rError, ref int kError)
	{
		// kError is preset to the no-error constant, so the caller sees that value unless the
		// callee writes another.
		kError = cConstant.ErrorFacetPmmSurfNone;
		try
		{
			// The call passes element 1, not 0, so the array needs at least two elements. A null
			// or shorter array throws inside this try and comes back wrapped. Note that kError and
			// rError are passed in the reverse of the signature's order.
			ZenlelixGo.Go_CheckFacetPmmSurf(ref nInteract, ref nPointSurf, ref nCurveSurf, ref kTypeFacets, ref rSurfRA3[1], ref kError, ref rError);
		}
		catch (Exception ex)
		{
			throw new cException(ex);
		}
	}

	private cPMMSurface()
	{
	}
}
