using System;

namespace ZENLELIX.SAPFire.Utility
{
  public class cCebFip10  // Static Class
  {
     private cCebFip10()
     {
     }

     // ####################################################################################################
     // # OPERATIONS
     // ####################################################################################################

     public static double rStrengthMeanConcrete(
            //in rAgeCurr, //Current concrete age, days
            ref double rAgeCurr,
            //in rStrengthMean28,    //Mean concrete strength, given at 28 days, FIPSU
            ref double rStrengthMean28,

            //in kTypeCement, //Type of cement for beta coeffiecient, available values are:
            //                          N=0     normal hardening cement, DEFAULT value
            //                          R=1     rapid hardening cement
            //                          S=2     slow hardening cement
            ref int kTypeCement,
            //in kGradeLightConc, //Grade of lightweight concerete, available values are:
            //                          N=0     normalweight concrete, D3-6 is equalivlent to MIL21
            //                          2.2     2.2Kg/m3, D3-9 is equalivlent to MIL25
            //                          1.7     1.7Kg/m3, D2-1 is equalivlent to MIL9
            //                          1.4     1.4Kg/m3, D1-6 is equalivlent to MIL5
            ref int kGradeLightConc,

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
           rTempRetn = ZenlelixGo.Go_rStrengthMeanConcreteCebFip10(ref rAgeCurr, ref rStrengthMean28,
             ref kTypeCement, ref kGradeLightConc, 
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     // Modulus ***************************************************

     public static double rModulusConcrete(
            //in rAgeCurr, //Current concrete age, days
            ref double rAgeCurr,
            //in rModulus28,    //Cracked modulus of elasticity of concrete, given at 28 days, FIPSU
            ref double rModulus28,
            //in rStrengthMean28,    //Mean concrete compressive strength, given at 28 days, FIPSU
            ref double rStrengthMean28,

            //in kTypeCement, //Type of cement for beta coeffiecient, available values are:
            //                          N=0     normal hardening cement, DEFAULT value
            //                          R=1     rapid hardening cement
            //                          S=2     slow hardening cement
            ref int kTypeCement,
            //in kGradeLightConc, //Grade of lightweight concerete, available values are:
            //                          N=0     normalweight concrete, D3-6 is equalivlent to MIL21
            //                          2.2     2.2Kg/m3, D3-9 is equalivlent to MIL25
            //                          1.7     1.7Kg/m3, D2-1 is equalivlent to MIL9
            //                          1.4     1.4Kg/m3, D1-6 is equalivlent to MIL5
            ref int kGradeLightConc,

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
           rTempRetn = ZenlelixGo.Go_rModulusConcreteCebFip10(ref rAgeCurr, ref rModulus28, ref rStrengthMean28,
             ref kTypeCement, ref kGradeLightConc,
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     // Strain - Shrinkage **************************************

     public static double rStrainShrinkageConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       ref double rAgeStart,

       //in rStrengthMean28,    // Mean concrete strength, given at 28 days, FIPSU
       ref double rStrengthMean28,
       //in rNotionalSize,    //Concrete notional size, [inches], COM, 2-d = 2*tc for tc < 5in, 2-d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU                               
       ref double rNotionalSize,
       //in rRelHumidity,
       ref double rRelHumidity,

       //in kTypeCement, //Type of cement for beta coeffiecient, available values are:
       //                          N=0     normal hardening cement, DEFAULT value
       //                          R=1     rapid hardening cement
       //                          S=2     slow hardening cement
       ref int kTypeCement,
       //in kGradeLightConc, //Grade of lightweight concerete, available values are:
       //                          N=0     normalweight concrete, D3-6 is equalivlent to MIL21
       //                          2.2     2.2Kg/m3, D3-9 is equalivlent to MIL25
       //                          1.7     1.7Kg/m3, D2-1 is equalivlent to MIL9
       //                          1.4     1.4Kg/m3, D1-6 is equalivlent to MIL5
       ref int kGradeLightConc,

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
           rTempRetn = ZenlelixGo.Go_rStrainShrinkageConcreteCebFip10(ref rAgeCurr, ref rAgeStart,
             ref rStrengthMean28, ref rNotionalSize, ref rRelHumidity,
             ref kTypeCement, ref kGradeLightConc, 
             ref rFactorScale);
        }
        catch (System.Exception exception)
        {
           throw (new cException(exception));
        }
        return rTempRetn;
     }

     // Creep **********************************************************

     public static double rCoeffCreepConcrete(
       //in rAgeCurr,    //Current concrete age, days
       ref double rAgeCurr,
       //in rAgeLoad,    //Concrete age to calculate Creep, days
       ref double rAgeLoad,
       //in rStrengthMean28,    //Mean concrete strength, given at 28 days, FIPSU
       ref double rStrengthMean28,
       //in rNotionalSize,    //Concrete notional size, [inches], COM, 2-d = 2*tc for tc < 5in, 2-d = h for h > 40 in, Twice the "crosssectional" area over exposed perimeter   FIPSU                              
       ref double rNotionalSize,
       //in rRelHumidity,
       ref double rRelHumidity,
       // Density OvenDry
       //in rDensityOvendryNormConc,
       ref double rDensityOvendryNormConc,

       //in kTypeCement, //Type of cement for beta coeffiecient, available values are:
       //                          N=0     normal hardening cement, DEFAULT value
       //                          R=1     rapid hardening cement
       //                          S=2     slow hardening cement
       ref int kTypeCement,
       //in kGradeLightConc, //Grade of lightweight concerete, available values are:
       //                          N=0     normalweight concrete, D3-6 is equalivlent to MIL21
       //                          2.2     2.2Kg/m3, D3-9 is equalivlent to MIL25
       //                          1.7     1.7Kg/m3, D2-1 is equalivlent to MIL9
       //                          1.4     1.4Kg/m3, D1-6 is equalivlent to MIL5
       ref int kGradeLightConc,

       //in nTerms,    //Number of Terms for series, default = 10
       ref int nTerms,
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
           rTempRetn = ZenlelixGo.Go_rCoeffCreepConcreteCebFip10(ref rAgeCurr, ref rAgeLoad,
             ref rStrengthMean28, ref rNotionalSize, ref rRelHumidity, ref rDensityOvendryNormConc,
             ref kTypeCement, ref kGradeLightConc, ref nTerms,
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
