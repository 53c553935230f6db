/*
 * Runs models through the serial, automatic parallel, user parallel and external schedulers, and
 * checks what reaches the caller: progress recorded by Recorder, case statuses, tag run counts and
 * folders, log items, cancelling, and merging. Recorder records each callback call as a string
 * that the assertions match. OrderProbe exposes how the scheduler groups cases, and FrameRecorder
 * captures frame results. The tests run one at a time because one of them sets a process-wide
 * environment variable that changes how merges behave.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using Xunit;
using ZENLELIX.SAPFire;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>
/// The caller's callback: records what it is told and can ask to cancel.
/// </summary>
internal class Recorder : ICallback
{
    /// <summary>
    /// Each call is queued as its kind, tag run and details, in the order it arrives, even when
    /// calls come from more than one thread.
    /// </summary>
    internal ConcurrentQueue<string> Calls = new ConcurrentQueue<string>();
    internal bool Cancel;

    public void AdviseBegin(int iTagRun) { Calls.Enqueue("Begin " + iTagRun); }
    public void AdviseFinalize(int iTagRun, int kComplete) { Calls.Enqueue("Finalize " + iTagRun); }
    public void AdviseUpdateMax(int iTagRun, int iProgressMax) { Calls.Enqueue("Max " + iTagRun + " " + iProgressMax); }
    public bool AdviseUpdateAndCheckCancel(int iTagRun, int iProgressCurrent, string sMsg, int kMsg, int kCancel)
    {
        Calls.Enqueue("Update " + iTagRun + " " + sMsg);
        // Only updates from a numbered tag run, 1 or more, are cancelled.
        return Cancel && iTagRun > 0;
    }
    public void AdvisePostMessage(int iTagRun, string sMsg, int kMsg) { Calls.Enqueue("Post " + iTagRun + " " + sMsg); }
    public void AdviseEnd(int iTagRun, int kComplete, string sMsg, int kMsg) { Calls.Enqueue("End " + iTagRun + " " + kComplete); }
    public bool AdviseCheckCancel(int iTagRun, int kCancel) { return Cancel; }
    public void HandleError(int iTagRun, string sMsg, int kMsg) { Calls.Enqueue("Error " + iTagRun + " " + sMsg); }

    /// <summary>
    /// The updates an analysis process of tag run iTagRun reported.
    /// </summary>
    internal string[] Updates(int iTagRun)
    {
        // The trailing space keeps tag 1 from matching the updates of tag 12.
        return Calls.Where(s => s.StartsWith("Update " + iTagRun + " ")).ToArray();
    }
}

internal class OrderProbe : cSchedulerParallelAuto
{
    internal bool Order(cAnalysisModel model, out List<List<int>> orderParallel)
    {
        List<int> orderSequential = new List<int>();
        orderParallel = new List<List<int>>();
        // GetOrder is protected, so the probe subclasses the scheduler to reach it; it returns
        // false when the cases can't be ordered.
        return GetOrder(model, ref orderSequential, ref orderParallel);
    }
}

internal unsafe class FrameRecorder : ICallbackResponse
{
    internal int Handle;
    internal double[] Results;
    internal int[] Codes;

    public void FrameResponseExternalResults(int iHandle, IList<double> rResult, IList<int> kResultCode, int iSize, IList<double> rRestart, int iRestart,
                                             int kIterationMax, int kIterationTotal, int iElapsedSeconds, double rTotalProgress, ref int iAbort,
                                             int nSegmentX, int nIntegrationPoint, int nSegmentZ, ref int nSegmentSize)
    {
        Handle = iHandle;
        // Copied into arrays so the assertions can compare the values after the call returns.
        Results = rResult.ToArray();
        Codes = kResultCode.ToArray();
        // Both refs are written so the test can check that they reach the caller's pointers.
        iAbort = 1;
        nSegmentSize = 7;
    }
}

public class RunTests
{
    private static cAnalysisModel Model(out Recorder recorder, params string[] aCase)
    {
        cAnalysisModel model = ModelTests.NewModel(ModelTests.NewFolder(), aCase);
        recorder = new Recorder();
        model.RegisterIntraProcessCallback(recorder);
        return model;
    }

    private static bool AllComplete(cAnalysisModel model, int nCase)
    {
        return Enumerable.Range(1, nCase).All(jcase => ModelTests.Status(model, jcase) == cConstant.StatusCaseComplete);
    }

    [Fact]
    public void SerialRunReportsProgressAndSaves()
    {
        cAnalysisModel model = Model(out Recorder recorder, "DEAD", "LIVE:DEAD");
        model.SaveAfterRun = true;
        model.Run();
        Assert.Equal(0, model.ExitCode);
        Assert.True(AllComplete(model, 2));
        // The analysis process reports one update per case, in handle order, all under tag run 1;
        // an end with tag 0 and completion code 0 is also recorded.
        Assert.Equal(new[] { "Update 1 Case 1 analysed.", "Update 1 Case 2 analysed." }, recorder.Updates(1));
        Assert.Contains("End 0 0", recorder.Calls);

        cAnalysisModel saved = cServer.CreateAnalysisModel();
        saved.FileName = model.FileName;
        saved.ReadSelf();
        Assert.Equal(1, saved.NumTagRun);
        // SaveAfterRun stores the tag run count, and tag run 1 gets folder 01 beside the model
        // file, with a copy of the model in it.
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(model.FileName), "01", "model.txt")));
    }

    [Fact]
    public void ParallelAutoRunKeepsLinkedCasesTogether()
    {
        cAnalysisModel model = Model(out Recorder recorder, "DEAD", "WIND", "LIVE:DEAD");
        model.SetSchedulerParallelAuto().NumJob = 2;
        model.Run();
        Assert.Equal(0, model.ExitCode);
        Assert.Equal(2, model.NumTagRun);
        Assert.True(AllComplete(model, 3));
        // DEAD and LIVE, which takes its stiffness from DEAD, share tag run 1; WIND runs alone as
        // tag run 2.
        Assert.Equal(new[] { "Update 1 Case 1 analysed.", "Update 1 Case 3 analysed." }, recorder.Updates(1));
        Assert.Equal(new[] { "Update 2 Case 2 analysed." }, recorder.Updates(2));
    }

    [Fact]
    public void ParallelUserRunMakesEachCaseItsOwnJob()
    {
        cAnalysisModel model = Model(out Recorder recorder, "DEAD", "LIVE:DEAD", "WIND");
        int jWind = 3;
        model.Job.CaseSetToNotRun(ref jWind);
        model.SetSchedulerParallelUser().NumJob = 2;
        model.Run();
        Assert.Equal(2, model.NumTagRun);
        // DEAD and LIVE run as tag runs 1 and 2 even though LIVE depends on DEAD; WIND, set not to
        // run, gets no job and stays not run.
        Assert.Equal(new[] { "Update 2 Case 2 analysed." }, recorder.Updates(2));
        Assert.Equal(cConstant.StatusCaseNotRun, ModelTests.Status(model, 3));
    }

    [Fact]
    public void ParallelOrderKeepsPrerequisitesFirstAndRefusesACycle()
    {
        cAnalysisModel model = ModelTests.NewModel(ModelTests.NewFolder(), "B", "C", "A:B", "D:A");
        Assert.True(new OrderProbe().Order(model, out List<List<int>> orderParallel));
        // The handles are B 1, C 2, A 3 and D 4. The chain B, A, D stays in one group with
        // prerequisites first, and C, which has no links, forms its own group.
        Assert.Equal(new[] { new List<int> { 1, 3, 4 }, new List<int> { 2 } }, orderParallel);

        int nLoadDim = 1, jcase = 0;
        // A case B that takes its stiffness from D turns the chain D, A, B into a loop, which
        // GetOrder refuses.
        model.Job.CaseStaticLin("B", "D", ref nLoadDim, ref jcase);
        Assert.False(new OrderProbe().Order(model, out orderParallel));
    }

    [Fact]
    public void CancelFromTheCallbackStopsTheRun()
    {
        cAnalysisModel model = Model(out Recorder recorder, "DEAD", "LIVE:DEAD");
        recorder.Cancel = true;
        model.Run();
        Assert.NotEqual(0, model.ExitCode);
        // The first update cancels, so the analysis process stops after case 1, which stays not
        // run; one log item remains and an error is reported under tag 0.
        Assert.Single(recorder.Updates(1));
        Assert.Equal(cConstant.StatusCaseNotRun, ModelTests.Status(model, 1));
        Assert.Equal(1, model.NumLogItem);
        Assert.Contains(recorder.Calls, s => s.StartsWith("Error 0"));
    }

    private static cAnalysisModel SourceRun(params string[] aCase)
    {
        cAnalysisModel source = ModelTests.NewModel(ModelTests.NewFolder(), aCase);
        // A serial run in the source's own folder gives a target runs to merge.
        source.Run();
        return source;
    }

    private static cAnalysisModel ExternalTarget(cAnalysisModel source, params string[] aCase)
    {
        cAnalysisModel target = ModelTests.NewModel(ModelTests.NewFolder(), aCase);
        target.SetSchedulerExternal().FolderSource = Path.GetDirectoryName(source.FileName);
        return target;
    }

    [Fact]
    public void ExternalResultsAreMerged()
    {
        cAnalysisModel source = SourceRun("DEAD", "LIVE:DEAD");
        cAnalysisModel target = ExternalTarget(source, "DEAD", "LIVE:DEAD");
        target.Run();
        Assert.Equal(1, target.NumTagRun);
        Assert.True(AllComplete(target, 2));
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(target.FileName), "01", "model.txt")));
        // Merging a matching source adds tag run 1 with its folder and logs nothing.
        Assert.Equal(0, target.NumLogItem);
    }

    [Fact]
    public void IncompatibleExternalSourceIsRefusedUnlessAllowed()
    {
        cAnalysisModel source = SourceRun("DEAD");
        // By default, a source with other cases is refused with cException.
        Assert.Throws<cException>(() => ExternalTarget(source, "WIND").Run());

        cAnalysisModel target = ExternalTarget(source, "WIND");
        target.IgnoreModelDifferencesMerge = true;
        target.Run();
        cList list = target.ListLogItem;
        list.Reset();
        // Allowing differences still logs a warning as the first log item.
        Assert.Equal(cLogItem.eType.Warning, ((cLogItem) list.GetNext()).Type);

        // The environment variable also allows the difference; it is cleared in finally so later
        // tests see the default.
        Environment.SetEnvironmentVariable("SAPFIRE_MERGERESULTS_MODEL_DIFFERENCES_OK", "1");
        try
        {
            target = ExternalTarget(source, "WIND");
            target.Run();
            Assert.Equal(1, target.NumLogItem);
        }
        finally
        {
            Environment.SetEnvironmentVariable("SAPFIRE_MERGERESULTS_MODEL_DIFFERENCES_OK", null);
        }
    }

    [Fact]
    public void HandleErrorReachesTheCallback()
    {
        cAnalysisModel model = Model(out Recorder recorder);
        // The error reaches the callback under tag 0 and is the only call recorded.
        model.HandleError("disk full", 2);
        Assert.Equal(new[] { "Error 0 disk full" }, recorder.Calls);
    }

    [Fact]
    public unsafe void FrameResultsReachTheResponseCallback()
    {
        cAnalysisModel model = ModelTests.NewModel(ModelTests.NewFolder());
        FrameRecorder response = new FrameRecorder();
        model.RegisterCallbackResponse(response);
        double* rResult = stackalloc double[] { 1, 2, 3, 4 };
        int* kCode = stackalloc int[] { 5, 6 };
        double* rRestart = stackalloc double[] { 0, 0 };
        int iAbort = 0, nSegmentSize = 0, warn = -1;
        // Pointers to stack arrays go in. The response receives the model's tag as its handle, the
        // abort flag and segment size come back with the values FrameRecorder wrote, and warn is
        // set to 0.
        model.Callback.ReportFrameResults(1, rResult, kCode, 4, rRestart, 0, 0, 0, 0, 0.5, &iAbort, 2, 2, 1, &nSegmentSize, &warn);
        Assert.Equal(model.Tag, response.Handle);
        Assert.Equal(new double[] { 1, 2, 3, 4 }, response.Results);
        Assert.Equal(new[] { 5, 6 }, response.Codes);
        Assert.Equal((1, 7, 0), (iAbort, nSegmentSize, warn));
    }

    [Fact]
    public void TagRunFoldersAreNamedWithinTheLimit()
    {
        // The names match two base-36 digits: 1 gives 01, and 1295, the largest value accepted,
        // gives ZZ; 0 and 1296 are out of range.
        Assert.Equal("01", cScheduler.tagRunNameCompose(1));
        Assert.Equal("ZZ", cScheduler.tagRunNameCompose(1295));
        Assert.Throws<cException>(() => cScheduler.tagRunNameCompose(0));
        Assert.Throws<cException>(() => cScheduler.tagRunNameCompose(1296));
    }
}
