using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// AS 3600-2018 Concrete Material Property Calcs
    /// </summary>
    public class ConcreteMaterialAs3600
    {
        #region Public Functions

        /// <summary>
        /// Compute Compressive Strength of Concrete as a Function of Age
        /// </summary>
        /// <param name="rAgeCurr">Age of Concrete (Days)</param>
        /// <param name="rStrengthMean28">Compressive Strength at 28 Days (Units)</param>
        /// <param name="rCoeffStrengthADayConc">Concrete Strength Coefficient for Concrete (Non-Dimensional)</param>
        /// <param name="rCoeffStrengthBetaConc">Concrete Strength Coefficient for Concrete (Non-Dimensional)</param>
        /// <param name="rFactorScale">Scale Factor to Convert Stresses from Current Units</param>
        /// <returns>Compressive Strength of Concrete as a Function of Age (Units)</returns>
        /// <exception cref="cException">Thrown when operation fails</exception>
        public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale)
        {
            double rReturn = 0;
            try
            {
                rReturn = ZenlelixGo.Go_rStrengthMeanConcreteAS360018(ref rAgeCurr, ref rStrengthMean28, ref rCoeffStrengthADayConc, ref rCoeffStrengthBetaConc, ref rFactorScale);
            }
            catch (Exception e)
            {
                throw new cException(e);
            }
            return rReturn;
        }

        /// <summary>
        /// Compute Modulus of Concrete as a Function of Age
        /// </summary>
        /// <param name="rAgeCurr">Age of Concrete (Days)</param>
        /// <param name="rModulus28">Modulus of Elasticity at 28 Days (Units)</param>
        /// <param name="rCoeffStrengthADayConc">Concrete Strength Coefficient for Concrete (Non-Dimensional)</param>
        /// <param name="rCoeffStrengthBetaConc">Concrete Strength Coefficient for Concrete (Non-Dimensional)</param>
        /// <param name="rFactorScale">Scale Factor to Convert Stresses from Current Units</param>
        /// <returns>Modulus of Elasticity of Concrete as a Function of Age (Units)</returns>
        /// <exception cref="cException">Thrown when operation fails</exception>
        public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale)
        {
            double rReturn = 0;
            try
            {
                rReturn = ZenlelixGo.Go_rModulusConcreteAS360018(ref rAgeCurr, ref rModulus28, ref rCoeffStrengthADayConc, ref rCoeffStrengthBetaConc, ref rFactorScale);
            }
            catch (Exception e)
            {
                throw new cException(e);
            }
            return rReturn;
        }
        /// <summary>
        /// Compute Shrinkage Strain of Concrete as a Function of Age
        /// </summary>
        /// <param name="rAgeCurr">Age of Concrete (Days)</param>
        /// <param name="rStrengthMean28">Compressive Strength at 28 Days (Units)</param>
        /// <param name="rNotionalSize">Notional Size of Member {Volume / Surface Area} (mm)</param>
        /// <param name="kTypeEnv">Type of Environment {1 = Internal, 0 = External}</param>
        /// <param name="rBasicDyringShrinkageStrain">Basic Drying Shrinkage Strain</param>
        /// <param name="rFactorScale">Scale Factor to Convert Stresses from Current Units</param>
        /// <returns>Shrinkage Strain of Concrete as a Function of Age</returns>
        /// <exception cref="cException">Thrown when operation fails</exception>
        public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicDyringShrinkageStrain, ref double rFactorScale)
        {
            double rReturn = 0;
            try
            {
                rReturn = ZenlelixGo.Go_rStrainShrinkageConcreteAS360018(ref rAgeCurr, ref rStrengthMean28, ref rNotionalSize, ref kTypeEnv, ref rBasicDyringShrinkageStrain, ref rFactorScale);
            }
            catch (Exception e)
            {
                throw new cException(e);
            }
            return rReturn;
        }
        /// <summary>
        /// Compute Creep Coefficient of Concrete as a Function of Age
        /// </summary>
        /// <param name="rAgeCurr">Age of Concrete (Days)</param>
        /// <param name="rAgeLoad">Age of Concrete at Load (Days)</param>
        /// <param name="rStrengthMean28">Compressive Strength at 28 Days (Units)</param>
        /// <param name="rNotionalSize">Notional Size of Member {Volume / Surface Area} (mm)</param>
        /// <param name="kTypeEnv">Type of Environment {1 = Internal, 0 = External}</param>
        /// <param name="rBasicCreepCoeff">Basic Creep Coefficient</param>
        /// <param name="nTerms">Number of Terms for Summation without convergence</param>
        /// <param name="rFactorScale">Scale Factor to Convert Stresses from Current Units</param>
        /// <returns>Creep Coefficient of Concrete as a Function of Age</returns>
        /// <exception cref="cException">Thrown when operation fails</exception>
        public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicCreepCoeff, ref int nTerms, ref double rFactorScale)
        {
            double rReturn = 0;
            try
            {
                rReturn = ZenlelixGo.Go_rCoeffCreepConcreteAS360018(ref rAgeCurr, ref rAgeLoad, ref rStrengthMean28, ref rNotionalSize, ref kTypeEnv, ref rBasicCreepCoeff, ref nTerms, ref rFactorScale);
            }
            catch (Exception e)
            {
                throw new cException(e);
            }
            return rReturn;
        }
        #endregion

        #region Private Constructors

        /// <summary>
        /// Private constructor to prevent creation of class.
        /// </summary>
        private ConcreteMaterialAs3600()
        {
        }

        #endregion
    }
}
