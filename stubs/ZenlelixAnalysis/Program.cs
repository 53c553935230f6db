// Stand-in for the engine's analysis program: it analyses nothing. It reads the job's model, connects to
// the caller's callback service and reports begin, one update per case and end; it exits 0, or 1 when
// the caller cancels.
// Arguments: model file, callback client id (empty: no callback), tag run, cases (comma separated).
using System;
using ZENLELIX.SAPFire;

internal static class Program
{
    private static int Main(string[] args)
    {
        cAnalysisModel pModel = cServer.CreateAnalysisModel();
        pModel.FileName = args[0];
        pModel.ReadSelf();
        int iTagRun = int.Parse(args[2]);
        string[] aCase = args[3].Split(',', StringSplitOptions.RemoveEmptyEntries);
        ICallbackService pService = args[1].Length > 0 ? pModel.Scheduler.ConnectToServer(args[1]) : null;
        if (pService == null)
            return 0;
        pService.AdviseBegin(iTagRun);
        pService.AdviseUpdateMax(iTagRun, aCase.Length);
        for (int i = 0; i < aCase.Length; i++)
        {
            if (pService.AdviseUpdateAndCheckCancel(iTagRun, i + 1, "Case " + aCase[i] + " analysed.", 0, 0))
            {
                pService.AdviseEnd(iTagRun, 1, "Analysis cancelled.", 0);
                return 1;
            }
        }
        pService.AdviseEnd(iTagRun, 0, "Analysis complete.", 0);
        return 0;
    }
}
