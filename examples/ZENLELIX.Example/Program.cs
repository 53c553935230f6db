/*
 * Takes one analysis model through its whole life. It builds a model with two linear static cases
 * and a modal case, saves it and reads it back, then runs it serially, in two parallel jobs, and
 * by merging the runs of a second model. Last, it calls a few standalone engine utilities. The
 * same model and callback serve every run, so each later run first clears the earlier results.
 */
using System;
using System.IO;
using System.Linq;
using ZENLELIX.SAPFire;
using ZENLELIX.SAPFire.Utility;

// Prints the progress the analysis processes report.
internal class PrintingCallback : ICallback
{
    public void AdviseBegin(int iTagRun) { Console.WriteLine("  [" + iTagRun + "] begin"); }
    public void AdviseFinalize(int iTagRun, int kComplete) { }
    public void AdviseUpdateMax(int iTagRun, int iProgressMax) { }
    /// <summary>
    /// Prints each progress update and returns false, so nothing here ever cancels a run.
    /// </summary>
    public bool AdviseUpdateAndCheckCancel(int iTagRun, int iProgressCurrent, string sMsg, int kMsg, int kCancel)
    {
        Console.WriteLine("  [" + iTagRun + "] " + sMsg);
        return false;
    }
    public void AdvisePostMessage(int iTagRun, string sMsg, int kMsg) { }
    public void AdviseEnd(int iTagRun, int kComplete, string sMsg, int kMsg) { Console.WriteLine("  [" + iTagRun + "] " + sMsg); }
    public bool AdviseCheckCancel(int iTagRun, int kCancel) { return false; }
    public void HandleError(int iTagRun, string sMsg, int kMsg) { Console.WriteLine("  [" + iTagRun + "] error: " + sMsg); }
}

internal static class Program
{
    private static cAnalysisModel NewModel(string sFolder)
    {
        Directory.CreateDirectory(sFolder);
        cAnalysisModel model = cServer.CreateAnalysisModel();
        model.FileName = Path.Combine(sFolder, "frame.model");
        // These values go by ref and are reused: jcase receives each new case's handle, and the
        // next call overwrites it.
        int nLoadDim = 1, jcase = 0, kTypeMode = 1, nModeMax = 12, nModeMin = 1;
        bool bResidualMass = false;
        double rFreqCycShift = 0, rFreqCycCutoff = 0, rTolRelEigen = 1e-9;
        model.Job.CaseStaticLin("DEAD", "", ref nLoadDim, ref jcase);
        model.Job.CaseStaticLin("WIND", "", ref nLoadDim, ref jcase);
        // The second argument names the case MODAL takes its stiffness from, so MODAL depends on
        // DEAD.
        model.Job.CaseModal("MODAL", "DEAD", ref nLoadDim, ref kTypeMode, ref nModeMax, ref nModeMin, ref bResidualMass,
                            ref rFreqCycShift, ref rFreqCycCutoff, ref rTolRelEigen, ref jcase);
        return model;
    }

    private static void PrintCases(cAnalysisModel model)
    {
        int nCase = 0;
        model.Job.CaseGetNumber(ref nCase);
        // Handles count from 1 up to the number of cases; any type or status code not matched
        // below is printed as a number.
        for (int jcase = 1; jcase <= nCase; jcase++)
        {
            int kTypeCase = 0, kStatus = 0, j1Step = 0, j2Step = 0;
            model.Job.CaseGetType(ref jcase, ref kTypeCase);
            model.Job.CaseGetStatus(ref jcase, ref kStatus, ref j1Step, ref j2Step);
            string sType = kTypeCase == cConstant.TypeCaseModal ? "modal" : kTypeCase == cConstant.TypeCaseStaticLin ? "linear static" : kTypeCase.ToString();
            string sStatus = kStatus == cConstant.StatusCaseComplete ? "finished" : kStatus == cConstant.StatusCaseNotRun ? "not run" : kStatus.ToString();
            Console.WriteLine("  case " + jcase + ": " + model.Job.CaseGetName(ref jcase) + ", " + sType + ", " + sStatus);
        }
    }

    private static void Main()
    {
        string sFolder = Path.Combine(Path.GetTempPath(), "zenlelix-example");
        // Removing the folder left by an earlier run of the program lets the tag run folders
        // listed below start afresh.
        if (Directory.Exists(sFolder))
            Directory.Delete(sFolder, true);

        cAnalysisModel model = NewModel(Path.Combine(sFolder, "main"));
        Console.WriteLine("Cases defined:");
        PrintCases(model);

        model.WriteSelf();
        cAnalysisModel copy = cServer.CreateAnalysisModel();
        copy.FileName = model.FileName;
        copy.ReadSelf();
        // CompareTo returns 0 when both models define the same cases, which a faithful round trip
        // through the file gives.
        Console.WriteLine("Saved to " + model.FileName + " and read back: " + (copy.CompareTo(model) == 0 ? "same cases" : "other cases"));
        cServer.DeleteAnalysisModel(copy);

        model.RegisterIntraProcessCallback(new PrintingCallback());
        Console.WriteLine("Serial run:");
        model.Run();
        Console.WriteLine("Tag runs " + model.NumTagRun + ", log items " + model.NumLogItem);
        PrintCases(model);

        Console.WriteLine("Parallel run on 2 cores:");
        // Clearing the serial run's results lets the parallel run analyse the cases again.
        model.Job.CaseDeleteAllResults();
        // With two jobs, the automatic scheduler keeps a case together with the case it depends
        // on, so DEAD and MODAL can share one job while WIND takes the other.
        model.SetSchedulerParallelAuto().NumJob = 2;
        model.Run();
        Console.WriteLine("Tag runs " + model.NumTagRun + ", log items " + model.NumLogItem);
        PrintCases(model);

        Console.WriteLine("Merging the runs of another folder:");
        cAnalysisModel other = NewModel(Path.Combine(sFolder, "other"));
        // The user scheduler gives each case its own job, inside the other model's own folder.
        other.SetSchedulerParallelUser().NumJob = 2;
        other.Run();
        model.Job.CaseDeleteAllResults();
        // The external scheduler merges the runs found in the other model's folder instead of
        // analysing anything; both models define the same cases, so the merge is accepted.
        model.SetSchedulerExternal().FolderSource = Path.GetDirectoryName(other.FileName);
        model.Run();
        // Lists the subfolders of the model's folder by name, such as 01 for tag run 1.
        Console.WriteLine("Tag runs " + model.NumTagRun + ": " + string.Join(", ", Directory.GetDirectories(Path.GetDirectoryName(model.FileName)).Select(Path.GetFileName).OrderBy(s => s)));
        PrintCases(model);

        double rAge = 7, rStrength28 = 30, rCoeffAge = 0.25, rScale = 1;
        Console.WriteLine("CEB-FIP strength at 7 days: " + cCebFip.rStrengthMeanConcrete(ref rAge, ref rStrength28, ref rCoeffAge, ref rScale));
        double[] rCos = new double[10];
        double[] rAxis = { 0, 1, 0, 0 }, rPlane = { 0, 0, 1, 0 }, rAngle = new double[4];
        double rTol = 1e-6;
        int kLocal = 1, kError = 0;
        // The arrays are read from index 1. With the axis (1, 0, 0) and the plane (0, 1, 0) in
        // entries 1 to 3, the test of this call expects the nine cosines 1 0 0 0 1 0 0 0 1 in
        // rCos[1..].
        cLocalCoord.Point(rCos, ref kLocal, rAxis, rPlane, rAngle, ref rTol, ref kError);
        Console.WriteLine("Local axes of a point: " + string.Join(" ", rCos[1..]) + " (error " + kError + ")");
        int nRequested = 0, nDetermined = 0, nUsed = 0;
        bool bOverridden = false;
        string sOverride = null;
        // sOverride receives the name of the environment variable that overrides the thread count.
        cSettings.GetNumThreadsUsed(ref nRequested, ref nDetermined, ref nUsed, ref bOverridden, ref sOverride);
        Console.WriteLine("Threads used: " + nUsed + " (set " + sOverride + " to override)");
    }
}
