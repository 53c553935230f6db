/*
 * Checks the standalone engine utilities by calling each with small inputs whose results are easy
 * to state. It covers concrete properties under several design codes, local axes, spectrum
 * scaling, time-domain matching, a PMM facet check, settings with their environment overrides, and
 * engine constants.
 */
using System;
using System.Runtime.InteropServices;
using Xunit;
using ZENLELIX.SAPFire;
using ZENLELIX.SAPFire.Utility;

public class UtilityTests
{
    // The engine reads the process environment, which Environment.SetEnvironmentVariable leaves alone on Linux.
    [DllImport("libc")]
    private static extern int setenv(string name, string value, int overwrite);

    /// <summary>
    /// Used in finally to remove the variable that setenv added, so it can't reach later tests.
    /// </summary>
    [DllImport("libc")]
    private static extern int unsetenv(string name);

    [Fact]
    public void ConcretePropertiesByDesignCode()
    {
        // rScale is 2, so the strength and modulus calls expect 30 and 25000 doubled, 60 and
        // 50000; the CEB-FIP strength overload without a scale expects 30.
        double rAge = 14, rAgeLoad = 7, f28 = 30, e28 = 25000, rA = 4, rB = 0.85, rScale = 2, rSize = 200, rHum = 60, rZero = 0;
        int kCement = 1, kGrade = 0, kEnv = 2, nTerms = 5, nPoint = 2, kClass = 1;
        double[] rAgeRA1 = { 0, 1, 28 }, rValRA1 = { 0, 0.5, 1 };
        Assert.Equal(60, cAS36009.rStrengthMeanConcrete(ref rAge, ref f28, ref rA, ref rB, ref rScale));
        Assert.Equal(50000, ConcreteMaterialAs3600.rModulusConcrete(ref rAge, ref e28, ref rA, ref rB, ref rScale));
        Assert.Equal(60, cAci209r92.rStrengthMeanConcrete(ref rAge, ref f28, ref rA, ref rB, ref rScale));
        Assert.Equal(30, cCebFip.rStrengthMeanConcrete(ref rAge, ref f28, ref rB));
        Assert.Equal(50000, cCebFip.rModulusConcrete(ref rAge, ref e28, ref rB, ref rScale));
        Assert.Equal(0, cCebFip.rCoeffRelaxSteelPrestress(ref rAge, ref rAgeLoad, ref kClass, ref f28, ref f28, ref nTerms, ref rScale));
        Assert.Equal(50000, cCebFip10.rModulusConcrete(ref rAge, ref e28, ref f28, ref kCement, ref kGrade, ref rScale));
        Assert.Equal(60, cEuro204.rStrengthMeanConcrete(ref rAge, ref f28, ref kCement, ref rScale));
        Assert.Equal(50000, cGL2000.rModulusConcrete(ref rAge, ref e28, ref f28, ref rB, ref rScale));
        Assert.Equal(60, cJTGD6204.rStrengthMeanConcrete(ref rAge, ref f28, ref rB, ref rScale));
        Assert.Equal(50000, cNZS31016.rModulusConcrete(ref rAge, ref e28, ref f28, ref kCement, ref rScale));
        Assert.Equal(60, cUser.rStrengthMeanConcrete(ref rAge, ref f28, ref nPoint, rAgeRA1, rValRA1, ref rScale));
        // With rZero among the inputs, shrinkage and creep are expected to be 0, as is the
        // relaxation above.
        Assert.Equal(0, cAS36009.rStrainShrinkageConcrete(ref rAge, ref f28, ref rSize, ref kEnv, ref rZero, ref rScale));
        Assert.Equal(0, cCebFip10.rCoeffCreepConcrete(ref rAge, ref rAgeLoad, ref f28, ref rSize, ref rHum, ref rZero, ref kCement, ref kGrade, ref nTerms, ref rScale));
    }

    [Fact]
    public void LocalCoordinates()
    {
        // Index 0 of each array goes unused: the axis (1, 0, 0) and the plane (0, 1, 0) in entries
        // 1 to 3 give identity direction cosines in rCos[1..].
        double[] rCos = new double[10], rAxis = { 0, 1, 0, 0 }, rPlane = { 0, 0, 1, 0 }, rAngle = new double[4];
        double rTol = 1e-6;
        int kLocal = 1, kError = -1;
        cLocalCoord.Point(rCos, ref kLocal, rAxis, rPlane, rAngle, ref rTol, ref kError);
        Assert.Equal(cConstant.ErrorLocalNone, kError);
        Assert.Equal(new double[] { 1, 0, 0, 0, 1, 0, 0, 0, 1 }, rCos[1..]);

        int nPoint = 0;
        double rAspect = 0, rDistortAngle = 0, rDistortWarping = 0, rAngle1 = 0;
        // An area with nPoint 0 is rejected with the parameter error code.
        cLocalCoord.Area(rCos, new double[4], ref rAspect, ref rDistortAngle, ref rDistortWarping, ref kLocal, ref nPoint, new double[13], rPlane, ref rAngle1, ref rTol, ref kError);
        Assert.Equal(cConstant.ErrorLocalParam, kError);
    }

    [Fact]
    public void SpectraFromHistories()
    {
        double[] rFreq = { 0, 1, 2 }, rSpec = { 0, 9, 9 };
        int kType = 1, kScale = 1, nFreq = 2, nDamp = 1;
        // kType and kScale fill both pairs of arguments.
        cHistSpec.Initrs(ref kType, ref kScale, ref kType, ref kScale);
        cHistSpec.Spscale(rFreq, rSpec, ref nFreq, ref nFreq, ref nDamp);
        // For this input the spectrum is expected back unchanged.
        Assert.Equal(new double[] { 0, 9, 9 }, rSpec);
    }

    [Fact]
    public void TimeDomainMatchingReturnsTheRecord()
    {
        int maxIter = 5, dtFlag = 0, groupSize = 1, nPole1 = 4, iSeed = 1, flag2 = 0, nFreqIn = 1, nPtsIn = 3, nAdded = 0, nPtsOutDim = 8, nPtsOut = 0, nbSave = 0, kError = -1;
        double tol = 0.05, gamma = 1, a1 = 0, a2 = 0, f1 = 0, f2 = 0, scalePeriod = 1, evMin = 0, maxFreq = 50, bandMin = 0.1, bandMax = 50,
               ranFactor = 0, matchMin = 0.1, matchMax = 50, scale1 = 1, damp = 0.05, dt = 0.01;
        cTimeDomain.eTypeModel kModel = cTimeDomain.eTypeModel.ImprovedTaperedCosine;
        cTimeDomain.eTypeScale kScale = cTimeDomain.eTypeScale.NoScaling;
        cTimeDomain.eTypeModifyPGA kPGA = cTimeDomain.eTypeModifyPGA.NotModified;
        double[] one = { 0, 1 }, accIn = { 0, 0.1, -0.2, 0.3 }, accOut = new double[9];
        cTimeDomain.Match(ref maxIter, ref tol, ref gamma, ref kModel, ref a1, ref a2, ref f1, ref f2, ref kScale, ref scalePeriod, ref dtFlag, ref evMin,
                          ref groupSize, ref maxFreq, ref bandMin, ref bandMax, ref nPole1, ref kPGA, ref iSeed, ref ranFactor, ref matchMin, ref matchMax,
                          ref flag2, ref scale1, ref nFreqIn, ref damp, one, one, one, one, ref nPtsIn, ref nAdded, ref dt, accIn, ref nPtsOutDim, ref nPtsOut,
                          ref nbSave, accOut, "match.txt", ref kError);
        // nPtsIn is 3 while accIn has four entries; the test expects 3 points out, with accOut's
        // first four entries equal to accIn.
        Assert.Equal(3, nPtsOut);
        Assert.Equal(accIn, accOut[..4]);
    }

    [Fact]
    public void PmmSurfaceFacetCheck()
    {
        int nInteract = 1, nPointSurf = 3, nCurveSurf = 1, kTypeFacets = 0, kError = -1;
        double rError = -1;
        // A facet check over an all-zero point array reports no error and an error measure of 0.
        cPMMSurface.CheckFacet(ref nInteract, ref nPointSurf, ref nCurveSurf, ref kTypeFacets, new double[12], ref rError, ref kError);
        Assert.Equal(cConstant.ErrorFacetPmmSurfNone, kError);
        Assert.Equal(0, rError);
    }

    [Fact]
    public void SettingsHonourTheirEnvironmentOverride()
    {
        int nRequested = 3, nDetermined = 0, nUsed = 0;
        bool bOverridden = true;
        string sOverride = null;
        // The requested 3 threads are used. bOverridden comes back false though it went in true,
        // nDetermined is the processor count, and sOverride names the variable that would
        // override.
        cSettings.GetNumThreadsUsed(ref nRequested, ref nDetermined, ref nUsed, ref bOverridden, ref sOverride);
        Assert.Equal(Environment.ProcessorCount, nDetermined);
        Assert.Equal((3, false, "SAPFIRE_NUM_THREADS"), (nUsed, bOverridden, sOverride));

        // setenv writes the process environment the engine reads; with overwrite 1 it replaces any
        // earlier value.
        setenv("SAPFIRE_FILESIZE_MB", "512", 1);
        try
        {
            cSettings.GetFileSizeRespMaxUsedMB(ref nRequested, ref nDetermined, ref nUsed, ref bOverridden, ref sOverride);
            // With the variable set, the used size is its 512 and is marked as overridden.
            Assert.Equal((512, true), (nUsed, bOverridden));
        }
        finally
        {
            unsetenv("SAPFIRE_FILESIZE_MB");
        }
        bool bRequested = false, bUsed = false;
        // With the variable unset, the merge setting is off and not overridden, and its variable
        // name is still reported.
        cSettings.GetMergeResultsModelDifferencesOK(ref bRequested, ref bUsed, ref bOverridden, ref sOverride);
        Assert.Equal((false, false, "SAPFIRE_MERGERESULTS_MODEL_DIFFERENCES_OK"), (bUsed, bOverridden, sOverride));
    }

    [Fact]
    public void EngineCodesAreRead()
    {
        // The constants are read from the engine: the no-error case code is 0, the two case types
        // differ, and the frame stress response code depends on its index.
        Assert.Equal(0, cConstant.ErrorCaseNone);
        Assert.NotEqual(cConstant.TypeCaseStaticLin, cConstant.TypeCaseModal);
        Assert.NotEqual(cConstant.get_RespFrameStress(1), cConstant.get_RespFrameStress(2));
    }
}
