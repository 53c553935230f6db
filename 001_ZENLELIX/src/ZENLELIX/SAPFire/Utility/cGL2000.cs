/*
 * Provides the same four static calculations as cEuro204 but routes them to the GL2000 routines in
 * ZenlelixGo. Each method calls the native function inside a try, returns its double result and
 * rethrows any failure as cException. The private constructor leaves only static use.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// AS3600 GL2000 API External Functions
    /// </summary>
    public class cGL2000
    {
        #region Public Methods

        /// <summary>
        /// Here the cement is described by a double coefficient, rCementCoeffS, rather than the
        /// integer cement type used by cEuro204. Like every other argument, it reaches the native
        /// routine by address.
        /// </summary>
        public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rCementCoeffS, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrengthMeanConcreteGL2000(ref rAgeCurr, ref rStrengthMean28, ref rCementCoeffS, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rStrengthMean28, ref double rCementCoeffS, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rModulusConcreteGL2000(ref rAgeCurr, ref rModulus28, ref rStrengthMean28, ref rCementCoeffS, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// Shrinkage takes a second cement coefficient, rCementCoeffK, and uses the 28-day mean
        /// strength where cEuro204 takes a characteristic strength.
        /// </summary>
        public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref double rCementCoeffK, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrainShrinkageConcreteGL2000(ref rAgeCurr, ref rAgeStart, ref rStrengthMean28, ref rNotionalSize, ref rRelHumidity, ref rCementCoeffK, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// This creep call takes no strength or cement input. Besides the two ages it needs only
        /// rAgeStartShrink, the notional size, humidity, nTerms and the scale factor.
        /// </summary>
        public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rAgeStartShrink, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rCoeffCreepConcreteGL2000(ref rAgeCurr, ref rAgeLoad, ref rAgeStartShrink, ref rNotionalSize, ref rRelHumidity, ref nTerms, ref rFactorScale);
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
        private cGL2000() { }
        #endregion
    }

}
