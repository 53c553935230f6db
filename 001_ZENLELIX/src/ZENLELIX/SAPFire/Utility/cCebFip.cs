/*
 * Exposes static wrappers that forward concrete strength, modulus, shrinkage strain, creep
 * coefficient and prestress-steel relaxation calculations to ZenlelixGo and return its double
 * result unchanged. Each quantity has two overloads. One calls the ZenlelixGo method with the _1
 * suffix and passes an extra rFactorScale. The other calls the unsuffixed method without it. Every
 * argument is passed by ref, so any value the callee writes back reaches the caller's variable.
 * Any exception raised by a call is rethrown as a cException of type GENERIC, with the original's
 * message and the original as InnerException.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
  /// <summary>
  /// Holds no state, and its constructor is private, so only the static methods can be used.
  /// </summary>
  public class cCebFip
  {
    public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge,
      ref double rFactorScale)
    {
      // The 0.0 default is never returned: either the call's result is assigned or an exception
      // leaves the method.
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rStrengthMeanConcreteCebFip_1(ref rAgeCurr, ref rStrengthMean28, ref rCoeffAge,
          ref rFactorScale);
      }
      catch (Exception ex)
      {
        // A cException thrown inside the call is wrapped again here, so callers can receive one
        // cException nested inside another.
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// Without rFactorScale the call goes to the unsuffixed ZenlelixGo method; the other arguments
    /// are handled exactly as in the overload above.
    /// </summary>
    public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rStrengthMeanConcreteCebFip(ref rAgeCurr, ref rStrengthMean28, ref rCoeffAge);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge,
      ref double rFactorScale)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rModulusConcreteCebFip_1(ref rAgeCurr, ref rModulus28, ref rCoeffAge, ref rFactorScale);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rModulusConcreteCebFip(ref rAgeCurr, ref rModulus28, ref rCoeffAge);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// rAgeStart is forwarded alongside rAgeCurr as given, with no check that one precedes the
    /// other.
    /// </summary>
    public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28,
      ref double rNotionalSize, ref double rRelHumidity, ref double rCoeffShrink, ref double rFactorScale)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rStrainShrinkageConcreteCebFip_1(ref rAgeCurr, ref rAgeStart, ref rStrengthMean28,
          ref rNotionalSize, ref rRelHumidity, ref rCoeffShrink, ref rFactorScale);
      }
      catch (Exception ex)
      {
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28,
      ref double rNotionalSize, ref double rRelHumidity, ref double rCoeffShrink)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rStrainShrinkageConcreteCebFip(ref rAgeCurr, ref rAgeStart, ref rStrengthMean28,
          ref rNotionalSize, ref rRelHumidity, ref rCoeffShrink);
      }
      catch (Exception ex)
      {   
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// nTerms is an int passed by ref, so the callee can write back to it just as it can to the
    /// double arguments.
    /// </summary>
    public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28,
      ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rCoeffCreepConcreteCebFip_1(ref rAgeCurr, ref rAgeLoad, ref rStrengthMean28,
          ref rNotionalSize, ref rRelHumidity, ref nTerms, ref rFactorScale);
      }
      catch (Exception ex)
      {  
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28,
      ref double rNotionalSize, ref double rRelHumidity, ref int nTerms)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rCoeffCreepConcreteCebFip(ref rAgeCurr, ref rAgeLoad, ref rStrengthMean28,
          ref rNotionalSize, ref rRelHumidity, ref nTerms);
      }
      catch (Exception ex)
      {  
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    /// <summary>
    /// No argument, including the integer kClass and nTerms, is validated in this method; every
    /// value goes to ZenlelixGo exactly as supplied.
    /// </summary>
    public static double rCoeffRelaxSteelPrestress(ref double rAgeCurr, ref double rAgeLoad, ref int kClass,
      ref double rStrengthCharact, ref double rStress, ref int nTerms, ref double rFactorScale)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rCoeffRelaxSteelPrestressCebFip_1(ref rAgeCurr, ref rAgeLoad, ref kClass,
          ref rStrengthCharact, ref rStress, ref nTerms, ref rFactorScale);
      }
      catch (Exception ex)
      {  
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    public static double rCoeffRelaxSteelPrestress(ref double rAgeCurr, ref double rAgeLoad, ref int kClass,
      ref double rStrengthCharact, ref double rStress, ref int nTerms)
    {
      double lrReturnValue = 0.0;
      try
      {
        lrReturnValue = ZenlelixGo.Go_rCoeffRelaxSteelPrestressCebFip(ref rAgeCurr, ref rAgeLoad, ref kClass,
          ref rStrengthCharact, ref rStress, ref nTerms);
      }
      catch (Exception ex)
      {   
        throw new cException(ex);
      }

      return lrReturnValue;
    }

    #region Constructors 
#nullable disable

    /// <summary>
    /// Private and empty, so no instance of cCebFip can be created from outside the class.
    /// </summary>
    private cCebFip()
    {

    }
#nullable restore

    #endregion
  }
}
