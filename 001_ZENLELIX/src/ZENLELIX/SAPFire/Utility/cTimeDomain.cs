/*
 * Wraps the single routine Go_TimeDomainMatch behind a static Match method whose model, PGA and
 * scaling options are typed enums. Match converts those three enums to their integer values and
 * passes each array as a reference to its element 1. It hands over the model filename together
 * with its length. kError is reset before the call and comes back through the same ref, while any
 * exception is rethrown as a GENERIC cException.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
  public class cTimeDomain
  {
    public enum eTypeModel
    {
      /// <summary>
      /// These explicit values 1, 6 and 7 are exactly the integers Match passes as iModel, so
      /// renumbering them changes what the callee receives.
      /// </summary>
      ReverseImpulseResponse = 1,
      TaperedCosine = 6,
      ImprovedTaperedCosine = 7
    }

    public enum eTypeModifyPGA
    {
      /// <summary>
      /// Unnumbered, so NotModified is passed as 0 and Modified as 1; eTypeScale likewise goes over
      /// as 0, 1 or 2.
      /// </summary>
      NotModified,
      Modified
    }

    public enum eTypeScale
    {
      NoScaling,
      ScaleAlways,
      ScaleOnce
    }

    #region Public Methods

    public static void Match(ref int maxIter, ref double tol, ref double gamma, ref eTypeModel iModelIn, ref double a1In,
      ref double a2In, ref double f1In, ref double f2In, ref eTypeScale scaleFlag, ref double scalePeriod, ref int dtFlag, ref double evMin,
      ref int groupSize, ref double maxFreqIn, ref double freqBandMin, ref double freqBandMax, ref int nPole1, ref eTypeModifyPGA iModPGA, ref int iSeed,
      ref double ranFactor, ref double freqMatchMin, ref double freqMatchMax, ref int flag2, ref double scale1, ref int nFreqIn, ref double dampIn,
      double[] freqIn, double[] minTimeIn, double[] maxTimeIn, double[] targetIn, ref int nPtsIn, ref int nAdded, ref double dtIn,
      double[] accIn, ref int nPtsOutDim, ref int nPtsOut, ref int nb_save, double[] accOut, string aModelFilename, ref int kError)
    {
      // kError keeps cConstant.ErrorLocalNone unless the callee writes another code; a thrown
      // exception leaves it at that value.
      kError = cConstant.ErrorLocalNone;
      try
      {
        // The enums are copied into int locals because the callee takes ref int; the caller's enum
        // variables are therefore never updated by the call.
        int iModel = (int) iModelIn;
        int iModPGALocal = (int) iModPGA;
        int iScaleFlag = (int) scaleFlag;
        // Arrays are read from index 1, so a null array or filename, or an array with fewer than
        // two elements, throws before the call and the catch wraps it in cException.
        ZenlelixGo.Go_TimeDomainMatch(ref maxIter, ref tol, ref gamma, ref iModel, ref a1In,
          ref a2In, ref f1In, ref f2In, ref iScaleFlag, ref scalePeriod, ref dtFlag, ref evMin,
          ref groupSize, ref maxFreqIn, ref freqBandMin, ref freqBandMax, ref nPole1,
          ref iModPGALocal, ref iSeed, ref ranFactor, ref freqMatchMin, ref freqMatchMax, ref flag2, ref scale1,
          ref nFreqIn, ref dampIn, ref freqIn[1], ref minTimeIn[1], ref maxTimeIn[1], ref targetIn[1],
          ref nPtsIn, ref nAdded, ref dtIn, ref accIn[1], ref nPtsOutDim, ref nPtsOut,
          ref nb_save, ref accOut[1], aModelFilename, ref kError, aModelFilename.Length);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }
    }

    #endregion

    #region 
#nullable disable

    /// <summary>
    /// Private and empty, so cTimeDomain cannot be instantiated and Match is used statically.
    /// </summary>
    private cTimeDomain()
    {

    }
#nullable restore
    #endregion
  }
}
