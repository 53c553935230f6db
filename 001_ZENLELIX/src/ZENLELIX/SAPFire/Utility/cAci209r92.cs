using System;

namespace ZENLELIX.SAPFire.Utility
{
  public class cAci209r92  // Static class
  {
     private cAci209r92()
     {
     }

     // *********************************************************************************************************
     // * OPERATIONS
     // *********************************************************************************************************

     public static double rStrengthMeanConcrete(
       ref double rAgeCurr,   // Current concrete age, days
       ref double rStrengthMean28,   // Mean concrete strength, given at 28 days, FIPSU
       ref double rCoeffStrengthADayConc,   // Concrete strength coefficient considering "days curing", default = 0.173 per CEB 90
       ref double rCoeffStrengthBetaConc,   // Concrete strength coefficient considering cement type, default = 0.34(TYPE 1 or TYPE 2) per CEB 90
       ref double rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
                                  // in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
                                  // N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
                                  //       rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
                                  //       Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
                                  //       i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
                                  //              where ZENLELIX.SAPFire.L.inch is an enumeration = 1409  .
     )
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rStrengthMeanConcreteAci209r92(ref rAgeCurr, ref rStrengthMean28, 
             ref rCoeffStrengthADayConc, ref rCoeffStrengthBetaConc, ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     // *************************************************************************************************
     // * Modulus of Elasticity
     // *************************************************************************************************

     public static double rModulusConcrete(
       ref double rAgeCurr,   // Current concrete age, days
       ref double rModulus28,   // Cracked modulus of elasticity of concrete, given at 28 days, FIPSU
       ref double rCoeffStrengthADayConc,   // Concrete strength coefficient considering "days curing", default = 0.173 per CEB 90
       ref double rCoeffStrengthBetaConc,   // Concrete strength coefficient considering cement type, default = 0.34(TYPE 1 or TYPE 2) per CEB 90
       ref double rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
                                  // in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
                                  // N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
                                  //       rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
                                  //       Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
                                  //       i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
                                  //              where ZENLELIX.SAPFire.L.inch is an enumeration = 1409  .
     )
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rModulusConcreteAci209r92(ref rAgeCurr, ref rModulus28,
             ref rCoeffStrengthADayConc, ref rCoeffStrengthBetaConc, ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     public static double rStrainShrinkageConcrete(
       ref double rAgeCurr,   // Current concrete age, days
       ref double rAgeStart,   // Concrete age that is start of shrinkage, days
       ref double rNotionalSize,   // Concrete notional size, [inches], COM, 2-d = 2*tc for tc < 5in, 2-d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU
       ref double rRelHumidity,   // Relative Humidity %
       ref double rAgeMoistCuringConc,   // Concrete age that is end of "moist curing", days
       ref double rSlumpNormConc,   // Concrete slump (cement + aggregate), default 3.0 inch  FIPSU
       ref double rFinesConc,   // fine Aggregate ratio, default = 0.50 , either = 0.50 or  0.48 + 0.003*ff ,  (ff = Fineness of Sand, 2.08 -  3.33)
       ref double rCementContentLbYd3Conc,   //  Cement content, default 600lb/yd3 
       ref double rAirContentConc,   // Concrete air content (by volume), default = 0.06, max = 0.20,
       ref int kTypeCuringConc,   // type of curing for concrete shrinkage, ( moist curing or steam curing), default = moist curing
       ref double rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
                                  // in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
                                  // N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
                                  //       rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
                                  //       Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
                                  //       i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
                                  //              where ZENLELIX.SAPFire.L.inch is an enumeration = 1409  .
     )
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rStrainShrinkageConcreteAci209r92(ref rAgeCurr, ref rAgeStart, 
             ref rNotionalSize, ref rRelHumidity, ref rAgeMoistCuringConc, ref rSlumpNormConc, 
             ref rFinesConc, ref rCementContentLbYd3Conc, ref rAirContentConc, 
             ref kTypeCuringConc, ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     public static double rCoeffCreepConcrete(
       ref double rAgeCurr,   // Current concrete age, days
       ref double rAgeLoad,   // Concrete age to calculate Creep, days
       ref double rNotionalSize,   // Concrete notional size, [inches], COM, 2 - d = 2 * tc for tc < 5 in, 2 - d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU
       ref double rRelHumidity,   // Relative Humidity in %  FIPSU
       ref double rSlumpNormConc,   // Concrete slump (cement + aggregate), default 3.0 inch  FIPSU
       ref double rFinesConc,   // fine Aggregate ratio, default = 0.50 , either = 0.50 or  0.48 + 0.003*ff ,  (ff = Fineness of Sand, 2.08 -  3.33)
       ref double rAirContentConc,   // Concrete air content (by volume), default = 0.06, max = 0.20,
       ref int kTypeCuringConc,   // type of curing for concrete shrinkage, ( moist curing or steam curing), default = moist curing
       ref int nTerms,    // Number of Terms for series, default = 510
       ref double rFactorScale    // Load time scale factor, Introduced to adjust calculation of coefficients where rAgeLoad, and/or rAgeCurr, and/or rNotionalSize are given 
                                  // in a user-defined load unit dimension, and not in the code defined SAPFire L dimension.  
                                  // N.B.  e.g., Given Load Units in inch, where calculation of an input term  FUNCTION(Lu) is required presuming Lu in inch, then
                                  //       rFactorScaleUnitsLoad = (Lu L->  inch) / ( SAPFire base unit length L -> inch).  
                                  //       Specifying expressed conversion in Matlab, inch to foot conversion is have a value of 1/12, and inch to inch a value 1.  
                                  //       i.e.) rFactorScaleUnitsLoad = cUnits.rGetConv_L_L( 1, ZENLELIX.SAPFire.L.inch ) 
                                  //              where ZENLELIX.SAPFire.L.inch is an enumeration = 1409  .
     )
     {
        double rTempRetn = 0.0;
        try
        {
           rTempRetn = ZenlelixGo.Go_rCoeffCreepConcreteAci209r92(ref rAgeCurr, ref rAgeLoad, 
             ref rNotionalSize, ref rRelHumidity, ref rSlumpNormConc, ref rFinesConc, 
             ref rAirContentConc, ref kTypeCuringConc, ref nTerms, ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }
  }
}
