/*
 * Provides static wrappers for user-defined concrete strength, modulus, shrinkage strain and creep
 * coefficient calculations. Each wrapper forwards its arguments to a matching ZenlelixGo method
 * and returns its double result. Tabulated data arrive as paired age and value arrays with a point
 * count. The wrappers pass references to element 1 of each array, so each table is expected to
 * start at index 1. Any exception, including an index error on an array that is too short, is
 * rethrown as a GENERIC cException.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
  public class cUser
  {
    /// <summary>
    /// nPoint is forwarded alongside the two arrays without being checked against their lengths.
    /// </summary>
    public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref int nPoint,
      double[] rAgeRA1, double[] rValRA1, ref double rScaleFactor)
    {
      double lrReturnValue = 0.0;
      try
      {
        // Element 1 is taken before the call, so a null array or one with fewer than two elements
        // fails here and is wrapped by the catch below.
        lrReturnValue = ZenlelixGo.Go_rStrengthMeanConcreteUser(ref rAgeCurr, ref rStrengthMean28, ref nPoint,
          ref rAgeRA1[1], ref rValRA1[1], ref rScaleFactor);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref int nPoint, double[] rAgeRA1,
      double[] rValRA1, ref double rScaleFactor)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rModulusConcreteUser(ref rAgeCurr, ref rModulus28, ref nPoint, ref rAgeRA1[1],
          ref rValRA1[1], ref rScaleFactor);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// Besides the table, shrinkage takes two coefficients and a second notional size, all passed
    /// by ref unchanged.
    /// </summary>
    public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref int nPoint, double[] rAgeRA1, double[] rValRA1,
      ref double rNotionalSize, ref double rCoeffAShrinkConc, ref double rCoeffBShrinkConc, ref double rNotionalSizeShrinkConc,
      ref double rScaleFactor)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rStrainShrinkageConcreteUser(ref rAgeCurr, ref nPoint, ref rAgeRA1[1], ref rValRA1[1],
          ref rNotionalSize, ref rCoeffAShrinkConc, ref rCoeffBShrinkConc, ref rNotionalSizeShrinkConc, ref rScaleFactor);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// Creep takes two tables, r0 and r1, each with its own point count n0Point or n1Point. It also
    /// takes r1Fact and nTermDirichlet, and forwards all of them unchanged.
    /// </summary>
    public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rNotionalSize,
      ref int n0Point, ref int n1Point, double[] r0AgeRA1, double[] r1AgeRA1, double[] r0ValRA1, double[] r1ValRA1,
      ref double r1Fact, ref double rCoeffACreepConc, ref double rCoeffBCreepConc, ref double rNotionalSizeCreepConc,
      ref int nTermDirichlet, ref double rScaleFactor)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rCoeffCreepConcreteUser(ref rAgeCurr, ref rAgeLoad, ref rNotionalSize,
          ref n0Point, ref n1Point, ref r0AgeRA1[1], ref r1AgeRA1[1], ref r0ValRA1[1], ref r1ValRA1[1], ref r1Fact,
          ref rCoeffACreepConc, ref rCoeffBCreepConc, ref rNotionalSizeCreepConc, ref nTermDirichlet, ref rScaleFactor);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

#nullable disable
    #region 

    /// <summary>
    /// Private and empty, preventing instances; only the static methods are used.
    /// </summary>
    private cUser()
    {
    }

    #endregion
  }
}
