/*
 * Four static functions give time-dependent concrete values: mean strength, modulus, shrinkage
 * strain and creep coefficient. Each function passes its arguments by reference, in the same
 * order, to a matching ZenlelixGo function and returns that result unchanged. They share no state
 * and need no order of calls. Any exception is rethrown as a cException that wraps the original.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// JTGD 62-2004 API External Functions
    /// </summary>
    public class cJTGD6204
    {
        #region Public Methods

        /// <summary>
        /// Mean concrete strength at rAgeCurr. The result comes from the 28-day mean strength, an
        /// age coefficient and a scale factor. The ref arguments hand the caller's own variables to
        /// the callee.
        /// </summary>
        public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrengthMeanConcreteJTGD6204(ref rAgeCurr, ref rStrengthMean28, ref rCoeffAge, ref rFactorScale);
            }
            catch (Exception ex)
            {
                // Wrapping every failure in cException means callers need to catch only that one
                // type.
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// Same pattern as the strength function, but it starts from the 28-day modulus.
        /// </summary>
        public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rModulusConcreteJTGD6204(ref rAgeCurr, ref rModulus28, ref rCoeffAge, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// Shrinkage needs a start age as well as the current age, plus strength, notional size and
        /// relative humidity inputs.
        /// </summary>
        public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rStrengthCharComp, ref double rNotionalSize, ref double rRelHumidity, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrainShrinkageConcreteJTGD6204(ref rAgeCurr, ref rAgeStart, ref rStrengthMean28, ref rStrengthCharComp, ref rNotionalSize, ref rRelHumidity, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// nTerms is the only integer argument and is passed through with the doubles.
        /// </summary>
        public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rStrengthCharComp, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rCoeffCreepConcreteJTGD6204(ref rAgeCurr, ref rAgeLoad, ref rStrengthMean28, ref rStrengthCharComp, ref rNotionalSize, ref rRelHumidity, ref nTerms, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue; 
        }
        #endregion
        #region Private methods

        //These methods must be disabled in .Net
        private cJTGD6204() { }
        #endregion
    }
}
