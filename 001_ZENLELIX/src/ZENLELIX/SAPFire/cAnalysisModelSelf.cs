/*
 * Keeps the analysis model's own settings, run log and case list, and saves them to and reads them
 * from a line-based text file. WriteSelf writes one "key=value" line per setting, one per log item
 * and one per case. ReadSelf parses that same format back, so reading after writing restores the
 * solver type, merge flag, run tag count, log items and cases. getCases takes the case list from
 * the engine through pJob and falls back to listCaseRead. Procedure writes a clone of the model to
 * disk, starts the analysis program on it, returns the core to a shared stack and closes the job
 * queue once the completed count reaches nTagRun or the run is cancelled.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Runtime.InteropServices;
using System.Threading;

namespace ZENLELIX.SAPFire
{
  public partial class cAnalysisModel
  {
    /// <summary>
    /// Path used by both WriteSelf and ReadSelf.
    /// </summary>
    private string sFileName = string.Empty;
    private int nTagRun;
    private eTypeSolver kTypeSolver;
    private bool bIgnoreModelDifferencesMerge;
    private List<cLogItem> listLogItem = new List<cLogItem>();
    /// <summary>
    /// Cases parsed by ReadSelf as "name\ttype"; getCases returns this list when the engine reports
    /// no cases.
    /// </summary>
    private List<string> listCaseRead = new List<string>();

    #region .ctor and .dtor

    /// <summary>
    /// Passes the native block to the base as a ValueRecord88 pointer, then creates the job and the
    /// progress reporter before setting defaults.
    /// </summary>
    internal unsafe cAnalysisModel(LargeBlock1176* pNative, int iTag) : base((ValueRecord88*) pNative)
    {
      Tag = iTag;
      pJob = new cJob(this);
      pCallback = new ProgressReporter();
      InitSelfToDefault();
    }

    /// <summary>
    /// Setting the pointer to null after freeing means a second call frees null, which
    /// NativeMemory.Free ignores.
    /// </summary>
    protected override unsafe void ReleaseUnmanaged()
    {
      NativeMemory.Free(pCastObject);
      pCastObject = null;
    }

    #endregion

    #region Properties

    public string FileName { get => sFileName; set => sFileName = value; }

    public int NumTagRun { get => nTagRun; set => nTagRun = value; }

    public eTypeSolver TypeSolver { get => kTypeSolver; set => kTypeSolver = value; }

    public bool IgnoreModelDifferencesMerge { get => bIgnoreModelDifferencesMerge; set => bIgnoreModelDifferencesMerge = value; }

    public int NumLogItem => listLogItem.Count;

    /// <summary>
    /// Builds a new cList on every get, filled with the same cLogItem objects that listLogItem
    /// holds.
    /// </summary>
    public unsafe cList ListLogItem
    {
      get
      {
        cList pList = new cList(null);
        foreach (cLogItem pItem in listLogItem)
          pList.Add(pItem);
        return pList;
      }
    }

    #endregion

    /// <summary>
    /// The new item is already in the log when it is returned; the caller fills in its fields.
    /// </summary>
    public cLogItem AddLogItem()
    {
      cLogItem pItem = new cLogItem();
      listLogItem.Add(pItem);
      return pItem;
    }

    public void RemoveLogItemAll()
    {
      listLogItem.Clear();
    }

    /// <summary>
    /// 0 when both models define the same cases, names and types in order.
    /// </summary>
    public int CompareTo(cAnalysisModel pAnalysisModel)
    {
      // Ordinal comparison of the newline-joined case lists. Any difference in name, type or order
      // gives a non-zero result whose sign follows the first differing character.
      return string.CompareOrdinal(string.Join("\n", getCases()), string.Join("\n", pAnalysisModel.getCases()));
    }

    public void WriteSelf()
    {
      try
      {
        List<string> listLine = new List<string>();
        // The solver type is written as its integer value so that ReadSelf can parse it with
        // int.Parse.
        listLine.Add("TypeSolver=" + (int) kTypeSolver);
        listLine.Add("IgnoreModelDifferencesMerge=" + bIgnoreModelDifferencesMerge);
        listLine.Add("NumTagRun=" + nTagRun);
        // Text fields are URI-escaped so that a tab or line break inside them cannot split a field
        // or a line; a message "a\tb" is written as "a%09b". Null text is written as empty.
        foreach (cLogItem pItem in listLogItem)
          listLine.Add("LogItem=" + string.Join("\t", (int) pItem.Type, Uri.EscapeDataString(pItem.LoadCase ?? ""), Uri.EscapeDataString(pItem.Message ?? ""),
                                                Uri.EscapeDataString(pItem.Operation ?? ""), pItem.TagDateTime, pItem.SerialRun, pItem.TagRun));
        List<string> listCase = getCases();
        // Case lines carry a 1-based index, for example "Case=1\tname\t1", which ReadSelf drops.
        for (int i = 0; i < listCase.Count; i++)
          listLine.Add("Case=" + (i + 1) + "\t" + listCase[i]);
        // File.WriteAllLines replaces any existing file.
        File.WriteAllLines(sFileName, listLine);
      }
      catch (Exception ex)
      {
        // Any failure, IO or otherwise, is rethrown as a cException that wraps the original.
        throw new cException(ex);
      }
      GC.KeepAlive(this);
    }

    public void ReadSelf()
    {
      try
      {
        // Clearing first makes a read replace the log and case list rather than add to them.
        listLogItem.Clear();
        listCaseRead.Clear();
        foreach (string sLine in File.ReadAllLines(sFileName))
        {
          // Splits at the first '='. A line with no '=' gives -1, and Substring(0, -1) then
          // throws, which ends the read through the catch below.
          int iEquals = sLine.IndexOf('=');
          string sValue = sLine.Substring(iEquals + 1);
          string[] aValue = sValue.Split('\t');
          // Keys not listed here are skipped.
          switch (sLine.Substring(0, iEquals))
          {
            case "TypeSolver":
              kTypeSolver = (eTypeSolver) int.Parse(sValue);
              break;
            case "IgnoreModelDifferencesMerge":
              // bool.Parse accepts the "True"/"False" text that WriteSelf writes.
              bIgnoreModelDifferencesMerge = bool.Parse(sValue);
              break;
            case "NumTagRun":
              nTagRun = int.Parse(sValue);
              break;
            case "LogItem":
              cLogItem pItem = AddLogItem();
              pItem.Type = (cLogItem.eType) int.Parse(aValue[0]);
              pItem.LoadCase = Uri.UnescapeDataString(aValue[1]);
              pItem.Message = Uri.UnescapeDataString(aValue[2]);
              pItem.Operation = Uri.UnescapeDataString(aValue[3]);
              pItem.TagDateTime = int.Parse(aValue[4]);
              pItem.SerialRun = int.Parse(aValue[5]);
              pItem.TagRun = int.Parse(aValue[6]);
              break;
            case "Case":
              // aValue[0] is the written index; only the escaped name and the type are kept, the
              // same form that getCases builds.
              listCaseRead.Add(aValue[1] + "\t" + aValue[2]);
              break;
          }
        }
      }
      catch (Exception ex)
      {
        // Parse and IO errors surface as cException; items read before the failure stay in the
        // lists.
        throw new cException(ex);
      }
      GC.KeepAlive(this);
    }

    /// <summary>
    /// The cases the engine holds for this model ("name, type"), else those its file listed when read.
    /// </summary>
    private List<string> getCases()
    {
      int nCase = 0;
      // The engine's case count decides the source; zero means the engine holds no cases.
      pJob.CaseGetNumber(ref nCase);
      if (nCase == 0)
        return listCaseRead;
      List<string> listCase = new List<string>();
      // Engine case numbers run from 1 to nCase.
      for (int jcase = 1; jcase <= nCase; jcase++)
      {
        int kTypeCase = 0;
        pJob.CaseGetType(ref jcase, ref kTypeCase);
        listCase.Add(Uri.EscapeDataString(pJob.CaseGetName(ref jcase)) + "\t" + kTypeCase);
      }
      return listCase;
    }

    /// <summary>
    /// Runs one job of a run: writes the job's model into its tag-run folder, analyses it in the analysis
    /// program and hands the core back.
    /// </summary>
    internal unsafe void Procedure(cCore pCore, int nCore, int nTagRun, int* nTagRunCompleted, List<int> listCase, string modelFileNameRoot,
                                   string file, string path, string exeFileName, List<int> listSequential, BlockingCollection<cJobArgs> queueJob,
                                   Stack<cCore> stackCore, CancellationTokenSource cts, string modelFileName)
    {
      try
      {
        Directory.CreateDirectory(path);
        // The clone takes this model's solver type and cases and is written to modelFileName. It
        // is deleted in the finally even if writing fails.
        cAnalysisModel pModel = CloneSelf((CaltaZa.Buffer*) pCastObject, null);
        try
        {
          pModel.FileName = modelFileName;
          pModel.kTypeSolver = kTypeSolver;
          pModel.listCaseRead = getCases();
          cSchedulerParallel.SetJobIndex(pModel, pCore.iTagRun);
          pModel.WriteSelf();
        }
        finally
        {
          cServer.DeleteAnalysisModel(pModel);
        }

        ProcessStartInfo pInfo = new ProcessStartInfo(exeFileName) { UseShellExecute = false };
        pInfo.ArgumentList.Add(modelFileName);
        pInfo.ArgumentList.Add(pCore.clientId);
        pInfo.ArgumentList.Add(pCore.iTagRun.ToString());
        pInfo.ArgumentList.Add(string.Join(",", listCase));
        using (Process pProcess = Process.Start(pInfo))
        {
          // Cancelling the token kills the analysis process so that WaitForExit returns. An
          // InvalidOperationException from Kill is swallowed so that the cancel callback does not
          // throw.
          using (cts.Token.Register(() => { try { pProcess.Kill(); } catch (InvalidOperationException) { } }))
            pProcess.WaitForExit();
          // A cancelled run ends here with OperationCanceledException, before the exit code is
          // checked.
          cts.Token.ThrowIfCancellationRequested();
          if (pProcess.ExitCode != 0)
          {
            // Cancelling the shared source also kills the other jobs' processes through their
            // registrations before this job throws.
            cts.Cancel();
            throw new cException(cException.eExceptionType.GENERIC, "Analysis of run " + cScheduler.tagRunNameCompose(pCore.iTagRun) + " ended with exit code " + pProcess.ExitCode + ".");
          }
        }
        int nDone;
        // Several jobs can return cores at once, so the push and the count are taken together
        // under the lock. The count after the push is the progress value.
        lock (stackCore)
        {
          stackCore.Push(pCore);
          nDone = stackCore.Count;
        }
        pCallback.UpdateProgress(nDone, "Run " + cScheduler.tagRunNameCompose(pCore.iTagRun) + " complete.", 0, 0);
      }
      finally
      {
        // Runs even when the job throws, and each job increments the shared counter once. With
        // nTagRun 3, the third job to finish sees 3 and completes the queue; cancellation
        // completes it early.
        if (Interlocked.Increment(ref *nTagRunCompleted) == nTagRun || cts.IsCancellationRequested)
          queueJob.CompleteAdding();
      }
    }
  }
}
