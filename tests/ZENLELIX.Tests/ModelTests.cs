/*
 * Tests building, saving and comparing models, managing cases by handle, the exception types
 * raised for bad input, and result requests. Each test makes its model in a fresh temporary folder
 * through NewFolder and NewModel. Status and JointResponse wrap engine calls whose many by-ref
 * arguments the tests don't inspect.
 */
using System;
using System.IO;
using Xunit;
using ZENLELIX.SAPFire;

public class ModelTests
{
    internal static string NewFolder()
    {
        // GUID format N gives 32 hex digits without hyphens, so no two tests share a folder or a
        // model file.
        string sFolder = Path.Combine(Path.GetTempPath(), "zenlelix-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(sFolder);
        return sFolder;
    }

    /// <summary>
    /// A model in sFolder with linear static cases given as "NAME" or "NAME:STIFFNESS CASE".
    /// </summary>
    internal static cAnalysisModel NewModel(string sFolder, params string[] aCase)
    {
        cAnalysisModel model = cServer.CreateAnalysisModel();
        model.FileName = Path.Combine(sFolder, "model.txt");
        foreach (string sCase in aCase)
        {
            // "LIVE:DEAD" becomes a case LIVE that takes its stiffness from DEAD; a bare name
            // passes an empty stiffness case.
            string[] a = sCase.Split(':');
            // jcase is reset for each case, because the call writes the new case's handle into it.
            int nLoadDim = 1, jcase = 0;
            model.Job.CaseStaticLin(a[0], a.Length > 1 ? a[1] : "", ref nLoadDim, ref jcase);
        }
        return model;
    }

    internal static int Status(cAnalysisModel model, int jcase)
    {
        int kStatus = 0, j1Step = 0, j2Step = 0;
        model.Job.CaseGetStatus(ref jcase, ref kStatus, ref j1Step, ref j2Step);
        return kStatus;
    }

    private static void JointResponse(cAnalysisModel model, int jcase, int nElem)
    {
        int nResp = 1, nResult = 1, nRequest = 1, nComb = 0, nCombass = 0, jMode = 0;
        // One two-element index array and one value array are passed for every index and value
        // argument except the case list.
        int[] i = new int[] { 0, 1 };
        double[] r = new double[8];
        // The case list is read from index 1, so { 0, jcase } asks for the single case jcase.
        // nElem comes from the caller, and the tests pass 0 to make the call fail with a Dimension
        // error.
        model.Job.JointResponse(r, i, i, r, i, i, new int[] { 0, jcase }, i, i, r, i, i, i, i, i, i, r,
                                ref nResp, ref nResult, ref nElem, ref nRequest, ref nComb, ref nCombass, ref jMode);
    }

    [Fact]
    public void ModelIsSavedReadBackComparedAndDeleted()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD", "LIVE:DEAD");
        // A set tag run count checks that WriteSelf and ReadSelf keep more than the cases.
        model.NumTagRun = 2;
        model.WriteSelf();

        cAnalysisModel copy = cServer.CreateAnalysisModel();
        copy.FileName = model.FileName;
        copy.ReadSelf();
        Assert.Equal(2, copy.NumTagRun);
        Assert.Equal(0, copy.CompareTo(model));
        cServer.DeleteAnalysisModel(copy);
        cServer.DeleteAnalysisModel(model);
    }

    [Fact]
    public void CompareToTellsModelsWithOtherCasesApart()
    {
        string sFolder = NewFolder();
        cAnalysisModel model = NewModel(sFolder, "DEAD");
        // An added case, a case with another name, and below, a modal case with the same name each
        // make CompareTo nonzero.
        Assert.NotEqual(0, model.CompareTo(NewModel(sFolder, "DEAD", "LIVE")));
        Assert.NotEqual(0, model.CompareTo(NewModel(sFolder, "WIND")));

        cAnalysisModel modal = NewModel(sFolder);
        int nLoadDim = 1, kTypeMode = 1, nModeMax = 12, nModeMin = 1, jcase = 0;
        bool bResidualMass = false;
        double rFreqCycShift = 0, rFreqCycCutoff = 0, rTolRelEigen = 1e-9;
        modal.Job.CaseModal("DEAD", "", ref nLoadDim, ref kTypeMode, ref nModeMax, ref nModeMin, ref bResidualMass, ref rFreqCycShift, ref rFreqCycCutoff, ref rTolRelEigen, ref jcase);
        Assert.NotEqual(0, model.CompareTo(modal));
    }

    [Fact]
    public void CasesAreDefinedAndTheirOptionsSet()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD");
        int nLoadDim = 1, kTypeMode = 1, nModeMax = 12, nModeMin = 1, jModal = 0;
        bool bResidualMass = false;
        double rFreqCycShift = 0, rFreqCycCutoff = 0, rTolRelEigen = 1e-9;
        model.Job.CaseModal("MODAL", "DEAD", ref nLoadDim, ref kTypeMode, ref nModeMax, ref nModeMin, ref bResidualMass, ref rFreqCycShift, ref rFreqCycCutoff, ref rTolRelEigen, ref jModal);
        double rDamp = 0.05;
        // jModal holds the handle CaseModal wrote, so the damping goes to the modal case.
        model.Job.CaseDampingConstant(ref jModal, ref rDamp);

        // jcase 1 is DEAD, the first case NewModel defined; it gets one load assignment and a
        // stage duration.
        int jcase = 1, iLoadAss = 1, kLoad = 1, iLoad = 1, iCsys = 0, iFunc = 0, jstep = 0, nCycRitz = 0, iStage = 1;
        bool bLoadAddedElemOnly = false;
        double rScaleLoad = 1, rAngleAccel = 0, rScaleTime = 1, rArrivalTime = 0, rPhaseAngle = 0, rPercentPartic = 0, rDuration = 10;
        model.Job.CaseLoadAss01(ref jcase, ref iLoadAss, ref kLoad, ref iLoad, ref iCsys, ref iFunc, ref jstep, ref nCycRitz, ref bLoadAddedElemOnly,
                                ref rScaleLoad, ref rAngleAccel, ref rScaleTime, ref rArrivalTime, ref rPhaseAngle, ref rPercentPartic);
        model.Job.CaseStageDuration(ref jcase, ref iStage, ref rDuration);

        int kTypeCase = 0, jcaseStiff = -1, jcasePrev = -1, jcaseMode = -1;
        model.Job.CaseGetType(ref jModal, ref kTypeCase);
        Assert.Equal(cConstant.TypeCaseModal, kTypeCase);
        model.Job.CaseGetDepends(ref jModal, ref jcaseStiff, ref jcasePrev, ref jcaseMode);
        // Stiffness taken from DEAD shows as DEAD's handle, 1.
        Assert.Equal(1, jcaseStiff);
    }

    [Fact]
    public void CasesAreManaged()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD", "LIVE:DEAD", "WIND");
        cJob job = model.Job;
        int nCase = 0, icase = 2, jcase = 0, kTypeCase = 0, jcaseStiff = -1, jcasePrev = -1, jcaseMode = -1;
        job.CaseGetNumber(ref nCase);
        Assert.Equal(3, nCase);
        // Position 2 maps to the handle of LIVE, the second case defined.
        job.CaseGetHandle(ref icase, ref jcase);
        Assert.Equal("LIVE", job.CaseGetName(ref jcase));
        job.CaseGetType(ref jcase, ref kTypeCase);
        Assert.Equal(cConstant.TypeCaseStaticLin, kTypeCase);
        job.CaseGetDepends(ref jcase, ref jcaseStiff, ref jcasePrev, ref jcaseMode);
        // LIVE takes its stiffness from case 1 and has no previous case or mode case, each shown
        // as 0.
        Assert.Equal(new[] { 1, 0, 0 }, new[] { jcaseStiff, jcasePrev, jcaseMode });
        Assert.Equal(cConstant.StatusCaseNotRun, Status(model, jcase));

        Assert.True(job.CaseIsSetToRun(ref jcase));
        job.CaseSetToNotRun(ref jcase);
        Assert.False(job.CaseIsSetToRun(ref jcase));
        job.CaseSetAllToRun();
        Assert.True(job.CaseIsSetToRun(ref jcase));

        int jDead = 1;
        // Deleting DEAD renumbers the remaining cases, so LIVE becomes handle 1.
        job.CaseDelete(ref jDead);
        job.CaseGetNumber(ref nCase);
        Assert.Equal(2, nCase);
        jcase = 1;
        Assert.Equal("LIVE", job.CaseGetName(ref jcase));
        // Deleting the results of a case that never ran leaves it not run.
        job.CaseDeleteResults(ref jcase);
        Assert.Equal(cConstant.StatusCaseNotRun, Status(model, jcase));
    }

    [Fact]
    public void BadCaseNameOrHandleRaisesCaseException()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD");
        int nLoadDim = 1, jcase = 0, jBad = 9, kTypeCase = 0;
        // The stiffness case NONE doesn't exist, which raises ExistCase; handle 9 lies past the
        // single case and raises Handle.
        Assert.Equal(cCaseException.eType.ExistCase,
                     Assert.Throws<cCaseException>(() => model.Job.CaseStaticLin("LIVE", "NONE", ref nLoadDim, ref jcase)).Type);
        Assert.Equal(cCaseException.eType.Handle, Assert.Throws<cCaseException>(() => model.Job.CaseSetToRun(ref jBad)).Type);
        Assert.Equal(cCaseException.eType.Handle, Assert.Throws<cCaseException>(() => model.Job.CaseGetType(ref jBad, ref kTypeCase)).Type);
    }

    [Fact]
    public void EngineExceptionIsWrappedInCException()
    {
        cAnalysisModel model = NewModel(NewFolder());
        int nLoadDim = 1, jcase = 0;
        // A null case name fails inside the engine, and the failure arrives as cException with the
        // NullReferenceException as its inner exception.
        cException e = Assert.Throws<cException>(() => model.Job.CaseStaticLin(null, "", ref nLoadDim, ref jcase));
        Assert.IsType<NullReferenceException>(e.InnerException);
    }

    [Fact]
    public void ResultsAreRequested()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD");
        int iDateTime = -1, kFatalLastRun = -1, nWarningLastRun = -1, iTagRun = 1;
        // Before any run, the last run reports no fatal error.
        model.Job.Response(ref iDateTime, ref kFatalLastRun, ref nWarningLastRun);
        Assert.Equal(0, kFatalLastRun);
        // Unlike the next test, which makes the same request without these calls, the request here
        // raises no exception.
        model.Job.ParallelRunMerge(ref iTagRun, model);
        JointResponse(model, 1, 1);
    }

    [Fact]
    public void FailedRequestsRaiseRequestAndElementExceptions()
    {
        cAnalysisModel model = NewModel(NewFolder(), "DEAD");
        // Without those calls, the request fails with a Multiple error whose message names request
        // 1.
        cRequestException e = Assert.Throws<cRequestException>(() => JointResponse(model, 1, 1));
        Assert.Equal(cRequestException.eType.Multiple, e.Type);
        Assert.Contains("Request 1", e.Message);
        Assert.Equal(cElementException.eType.Dimension, Assert.Throws<cElementException>(() => JointResponse(model, 1, 0)).Type);
    }
}
