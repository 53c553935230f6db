using System;

namespace ZENLELIX.SAPFire.Utility
{
  public class cAS36009  // Static class
  {
     private cAS36009()
     {
     }

     // ####################################################################################################
     // # OPERATIONS
     // ####################################################################################################
    
     public static double rStrengthMeanConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       //in rStrengthMean28,    //Mean concrete strength, given at 28 days, FIPSU
       ref double rStrengthMean28,

       //in rCoeffStrengthADayConc,    //Concrete strength coefficient considering "days curing", 
       //                        default = 4.75 per CEB 90, Equal to the Euro Code Factor as noted by AS36009
       ref double rCoeffStrengthADayConc,
       //in rCoeffStrengthBetaConc,    //Concrete strength coefficient considering cement type,
       //                        default = 0.2 => slow hardening cement
       //                                        0.25 => normal or rapid hardening cement
       //                                        0.38 => rapid hardening, high strength cement, per AS3600-2009
       ref double rCoeffStrengthBetaConc,

       //in rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
       //                           in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
       //                           N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
       //                                 rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
       //                                 Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
       //                                 i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
       //                                        where ZENLELIX.SAPFire.L.inch is an Enumeration = 1409 .
       ref double rFactorScale)    
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rStrengthMeanConcreteAS36009(ref rAgeCurr, ref rStrengthMean28, ref rCoeffStrengthADayConc,
             ref rCoeffStrengthBetaConc,
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

    // ####################################################################################################
    // # Modulus of Elasticity
    // ####################################################################################################

     public static double rModulusConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       //in rModulus28,    //Cracked modulus of elasticity of concrete, given at 28 days, FIPSU
       ref double rModulus28,

       //in rCoeffStrengthADayConc,    //Concrete strength coefficient considering "days curing", 
       //                        default = 4.75 per CEB 90, Equal to the Euro Code Factor as noted by AS36009
       ref double rCoeffStrengthADayConc,
       //in rCoeffStrengthBetaConc,    //Concrete strength coefficient considering cement type,
       //                        default = 0.2 => slow hardening cement
       //                                        0.25 => normal or rapid hardening cement
       //                                        0.38 => rapid hardening, high strength cement, per AS3600-2009
       ref double rCoeffStrengthBetaConc,

       //in rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
       //                           in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
       //                           N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
       //                                 rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
       //                                 Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
       //                                 i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
       //                                        where ZENLELIX.SAPFire.L.inch is an Enumeration = 1409 .
       ref double rFactorScale)
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rModulusConcreteAS36009(ref rAgeCurr, ref rModulus28, 
             ref rCoeffStrengthADayConc, ref rCoeffStrengthBetaConc,
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

    public static double rStrainShrinkageConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       //in rStrengthMean28,    //Mean concrete strength, given at 28 days, FIPSU
       ref double rStrengthMean28,   // If this is an input, it needs to be in ksi in US and Mpa in metric.....not FIPSU
       //in rNotionalSize,    //Concrete notional size, [inches], COM, 2-d = 2*tc for tc < 5in, 2-d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU                     
       ref double rNotionalSize,
       //in kTypeEnv,
       ref int kTypeEnv,

       //in rBasicDyringShrinkageStrain,  // special input, twice actual value from the code
       ref double rBasicDyringShrinkageStrain,

       //in rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
       //                           in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
       //                           N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
       //                                 rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
       //                                 Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
       //                                 i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
       //                                        where ZENLELIX.SAPFire.L.inch is an Enumeration = 1409 .
       ref double rFactorScale)
    {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rStrainShrinkageConcreteAS36009(ref rAgeCurr, ref rStrengthMean28,
             ref rNotionalSize, ref kTypeEnv,
             ref rBasicDyringShrinkageStrain,
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
    }

    public static double rCoeffCreepConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       //in rAgeLoad,    //Concrete age to calculate Creep, days
       ref double rAgeLoad,
       //in rStrengthMean28,    //Mean concrete strength, given at 28 days, FIPSU
       ref double rStrengthMean28,
       //in rNotionalSize,    //Concrete notional size, [inches], COM, 2 - d = 2 * tc for tc < 5 in, 2 - d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU              
       ref double rNotionalSize,

       //in kTypeEnv,
       ref int kTypeEnv,

       //rBasicCreepCoeff, // special input, twice actual value from the code
       ref double rBasicCreepCoeff,

       //in nTerms,    //Number of Terms for series, default = 10
       //in rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
       //                           in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
       //                           N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
       //                                 rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
       //                                 Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
       //                                 i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
       //                                        where ZENLELIX.SAPFire.L.inch is an Enumeration = 1409 .
       ref int nTerms, 
       ref double rFactorScale)
    {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rCoeffCreepConcreteAS36009(ref rAgeCurr, ref rAgeLoad, ref rStrengthMean28,
             ref rNotionalSize, ref kTypeEnv,
             ref rBasicCreepCoeff, ref nTerms, 
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
    }
  }
}
