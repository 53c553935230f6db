/*
 * Exposes four static concrete property calculations, each passing straight through to a
 * ZenlelixGo routine that returns a double. Every method has the same shape: call the native
 * function with the caller's arguments by reference, return its result, and turn any exception
 * into a cException. The private constructor prevents instantiation, so the class is used only
 * through its static members.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// BS Euro 204 1:2004 API External Functions
    /// </summary>
    public class cEuro204
    {
        #region Public Methods

        /// <summary>
        /// All arguments are ref so the native routine gets their addresses, which means callers
        /// must pass variables rather than literals, and any value the routine writes reaches those
        /// variables. kTypeCement is an integer code passed through unchecked.
        /// </summary>
        public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale)
        {
            // A failed call never returns this 0.0, because the catch always throws; the value
            // only gives dRetValue a definite assignment before the try.
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrengthMeanConcreteEuro204(ref rAgeCurr, ref rStrengthMean28, ref kTypeCement, ref rFactorScale);
            }
            catch (Exception ex)
            {
                // The caught exception is passed into the new cException, so callers handle a
                // single exception type whatever went wrong in the call.
                throw new cException(ex) ;
            }
            return dRetValue;
        }
        public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref int kTypeCement, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rModulusConcreteEuro204(ref rAgeCurr, ref rModulus28, ref kTypeCement, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref int kTypeCement, ref int kTypeConcrete, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue = ZenlelixGo.Go_rStrainShrinkageConcreteEuro204(ref rAgeCurr, ref rAgeStart, ref rStrengthCharConc, ref rNotionalSize, ref rRelHumidity, ref kTypeCement, ref kTypeConcrete, ref rFactorScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
            return dRetValue;
        }
        /// <summary>
        /// nTerms is passed through with the other inputs; this is the only method in the class
        /// that takes an oven-dry density argument.
        /// </summary>
        public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref int kTypeCement, ref int kTypeConcrete, ref double rOvenDryDensityNorm, ref int nTerms, ref double rFactorScale)
        {
            double dRetValue = 0.0;
            try
            {
                dRetValue =  ZenlelixGo.Go_rCoeffCreepConcreteEuro204(ref rAgeCurr, ref rAgeLoad, ref rStrengthCharConc, ref rNotionalSize, ref rRelHumidity, ref kTypeCement, ref kTypeConcrete, ref rOvenDryDensityNorm, ref nTerms, ref rFactorScale);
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
        private cEuro204() { }
        #endregion
    }

}
