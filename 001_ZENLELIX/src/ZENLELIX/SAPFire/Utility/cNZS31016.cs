/*
 * Static entry points that compute age-dependent concrete values: mean strength, modulus,
 * shrinkage strain and creep coefficient. Each method hands every argument by reference to the
 * matching ZenlelixGo routine and returns its double. Each one follows the same pattern: make the
 * call, and on any exception rethrow it wrapped as cException, so callers catch a single type. The
 * methods share no state and need no call order.
 */
using System;
namespace ZENLELIX.SAPFire.Utility;

public class cNZS31016
{
	public static double rStrengthMeanConcrete(ref double rAgeCurr, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale)
	{
		// The initial 0.0 never reaches the caller, because either the native call assigns result
		// or the catch throws.
		double result = 0.0;
		try
		{
			result = ZenlelixGo.Go_rStrengthMeanConcreteNZS31016(ref rAgeCurr, ref rStrengthMean28, ref kTypeCement, ref rFactorScale);
		}
		catch (Exception innerException)
		{
			// Every failure, including one raised inside the native routine, leaves here as a
			// cException built from the caught exception.
			throw new cException(innerException);
		}
		return result;
	}

	public static double rModulusConcrete(ref double rAgeCurr, ref double rModulus28, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale)
	{
		double result = 0.0;
		try
		{
			result = ZenlelixGo.Go_rModulusConcreteNZS31016(ref rAgeCurr, ref rModulus28, ref rStrengthMean28, ref kTypeCement, ref rFactorScale);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
		return result;
	}

	public static double rStrainShrinkageConcrete(ref double rAgeCurr, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref double rBasicDyringShrinkageStrain, ref double rFactorScale)
	{
		double result = 0.0;
		try
		{
			result = ZenlelixGo.Go_rStrainShrinkageConcreteNZS31016(ref rAgeCurr, ref rStrengthCharConc, ref rNotionalSize, ref rRelHumidity, ref rBasicDyringShrinkageStrain, ref rFactorScale);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
		return result;
	}

	public static double rCoeffCreepConcrete(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref double rBasicCreepCoeff, ref double rAggrFact, ref int nTerms, ref double rFactorScale)
	{
		double result = 0.0;
		try
		{
			result = ZenlelixGo.Go_rCoeffCreepConcreteNZS31016(ref rAgeCurr, ref rAgeLoad, ref rStrengthCharConc, ref rNotionalSize, ref rRelHumidity, ref rBasicCreepCoeff, ref rAggrFact, ref nTerms, ref rFactorScale);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
		return result;
	}

	/// <summary>
	/// The private constructor allows no instances, so all members are reached through the type
	/// name.
	/// </summary>
	private cNZS31016()
	{
	}
}
