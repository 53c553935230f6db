/*
 * Merges analysis results produced elsewhere into a target analysis model. Run reads the
 * same-named model file from FolderSource into a temporary model, checks the combined run count
 * against mTagRunMax, and compares the two models. A mismatch throws unless
 * ResolveModelDifferencesFlag allows it, in which case a warning is logged instead. Run then
 * copies each source run folder into a newly numbered run folder beside the target file, passes
 * the source model to the job's ExternalRunMerge, updates the run count and solver type, and
 * writes the target. Once the temporary source model has been created, it is deleted whether or
 * not the merge succeeds.
 */
using System;
using System.IO;

namespace ZENLELIX.SAPFire
{
  public partial class cSchedulerExternal : cScheduler
  {
     /// <summary>
     /// Folder holding the source model and its run folders. It is empty after the default
     /// constructor, and Run throws while it is null or empty.
     /// </summary>
     private string m_FolderSource;

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected override string Type
     {
        get { return "EXTERNAL"; }
     }

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     internal cSchedulerExternal(cSchedulerExternal copier) : base()
     {
        // If InitializeFrom throws, preSuccess stays false and the finally block disposes the base
        // before the exception propagates.
        var preSuccess = false;
        try
        {
           InitializeFrom(copier);
           preSuccess = true;
        }
        finally
        {
           if (!preSuccess) base.Dispose(true);
        }
     }

     internal cSchedulerExternal() : base()
     {
        var preSuccess = false;
        try
        {
           {
              m_FolderSource = string.Empty;
           }
           preSuccess = true;
        }
        finally
        {
           if (!preSuccess) base.Dispose(true);
        }
     }

     /// <summary>
     /// Base state is copied first. The folder is copied only when copier is a cSchedulerExternal;
     /// otherwise the current value is kept.
     /// </summary>
     internal override void InitializeFrom(cScheduler copier)
     {
        base.InitializeFrom(copier);

        cSchedulerExternal source = copier as cSchedulerExternal;
        if (source != null)
        {
           this.m_FolderSource = source.m_FolderSource;
           return;
        }

        return;
     }

     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     private void RunExternal(object p)
     {
        // Any object other than a cAnalysisModel raises InvalidCastException here.
        cAnalysisModel pAnalysisModel = (cAnalysisModel)p;
        this.Run(pAnalysisModel);
     }

     // **************************************************************************
     // * PROTECTED
     // **************************************************************************

     internal override void Run(cAnalysisModel pAnalysisModel)
     {
        cAnalysisModel pAnalysisModelSource = null;
        string sSource = null;
        string sMessage = null;
        cLogItem pLogItem = null;
        try
        {
           //  Get source folder.

           string folderSource = this.m_FolderSource;
           if (string.IsNullOrEmpty(folderSource))
              throw new cException(cException.eExceptionType.GENERIC, "Source folder not found.");

           //  Generate target and source pathnames.

           string folderTarget = Path.GetDirectoryName(pAnalysisModel.FileName);
           string fileName = Path.GetFileName(pAnalysisModel.FileName);

           // The source model must share the target's file name: with FolderSource S and a target
           // file named m, the source file is S, then the directory separator, then m.
           sSource = folderSource + Path.DirectorySeparatorChar + fileName;

           //  Ensure source model file exists.

           if (File.Exists(sSource) == false)
              throw new cException(cException.eExceptionType.GENERIC, "Source model not found.");

           //  Read source analysis model.

           pAnalysisModelSource = cServer.CreateAnalysisModel();
           pAnalysisModelSource.FileName = sSource;
           pAnalysisModelSource.ReadSelf();

           //  Get number of runs in source and target.

           int numTagRun = pAnalysisModel.NumTagRun;
           int numTagRunSource = pAnalysisModelSource.NumTagRun;
           int numTagRunTargetStart = numTagRun;

           // The check adds the source's run count to the target's. With 3 target runs, 4 source
           // runs and a maximum of 6, the total of 7 exceeds 6, so the merge stops before anything
           // is copied.
           if (numTagRunSource + numTagRun > mTagRunMax)
              throw new cException(cException.eExceptionType.GENERIC, "Maximum number of run tags " + mTagRunMax + " exceeded.");

           //  Test compatibility between source and target.

           bool bIsOverridden = false;
           string sEnvName = "";
           bool bIgnoreModelDifferencesMerge = pAnalysisModel.IgnoreModelDifferencesMerge;
           // The model's own setting can be replaced by an environment variable; see
           // ResolveModelDifferencesFlag.
           bool bIgnoreModelDifferences = ResolveModelDifferencesFlag(ref bIgnoreModelDifferencesMerge, ref bIsOverridden, ref sEnvName);
           // A nonzero CompareTo result means the models differ.
           if (pAnalysisModel.CompareTo(pAnalysisModelSource) != 0)
           {
              sMessage = "Target and Source models are incompatible.";

              {
                 if (bIgnoreModelDifferences)
                 {
                    MergeMessageLog(pAnalysisModelSource, pAnalysisModel);
                    // The warning record is stamped with the current time as Unix seconds, the
                    // job's serial run number, run tag 0 and load case N/A.
                    pLogItem = pAnalysisModel.AddLogItem();
                    pLogItem.Type = cLogItem.eType.Warning;
                    pLogItem.LoadCase = "N/A";
                    pLogItem.Message = sMessage;
                    pLogItem.Operation = "MERGING RESULTS";
                    DateTimeOffset dtNow = DateTime.Now.ToLocalTime();
                    pLogItem.TagDateTime = (int)dtNow.ToUnixTimeSeconds();
                    int nSerialRun = 0;
                    pAnalysisModel.Job.CaseSerialRunGet(ref nSerialRun);
                    pLogItem.SerialRun = nSerialRun;
                    pLogItem.TagRun = 0;
                 }
                 else
                  throw new cException(cException.eExceptionType.GENERIC, sMessage);
              }
           }
           else
           {
              MergeMessageLog(pAnalysisModelSource, pAnalysisModel);
           }

           //  Merge analysis results from source into target.
           
           if (numTagRunSource == 0)
           {
              // A source with no run tags keeps its results directly in FolderSource. They become
              // one new target run numbered after the existing ones, and that new number is passed
              // to ExternalRunMerge.
              numTagRunTargetStart++;
              copyResultsToTarget(numTagRunTargetStart, folderTarget, 0, folderSource);
              pAnalysisModel.Job.ExternalRunMerge(ref numTagRunTargetStart, pAnalysisModelSource);
           }
           else
           {
              // Source run i lands in target run numTagRun + i. With 2 target runs and 3 source
              // runs, source runs 1 to 3 become target runs 3 to 5, and NumTagRun ends at 5. In
              // this branch ExternalRunMerge receives the original target count, not the last new
              // number.
              for (int nTagRunSource = 1; nTagRunSource <= numTagRunSource; nTagRunSource++)
              {
                  numTagRunTargetStart++;
                  copyResultsToTarget(numTagRunTargetStart, folderTarget, nTagRunSource, folderSource);
              }
              pAnalysisModel.Job.ExternalRunMerge(ref numTagRun, pAnalysisModelSource);
           }

           pAnalysisModel.NumTagRun = numTagRunTargetStart;

           //  Update model metadata.

           updateModelMetadata( pAnalysisModelSource, pAnalysisModel );
           // The job's run state is finalized and the target is written only after the results,
           // run count and solver type are updated.
           pAnalysisModel.Job.ParallelRunFinalize();
           pAnalysisModel.WriteSelf();
        }
        catch (System.Exception exception)
        {
           throw exception;
        }
        finally
        {
           //  Delete source analysis model.

           if (pAnalysisModelSource != null)
           {
              // Runs from finally, so the temporary source model is released whether the merge
              // succeeds or throws.
              cServer.DeleteAnalysisModel(pAnalysisModelSource);
           }
        }
        // Keeps this scheduler reachable until Run has finished.
        GC.KeepAlive(this);
     }

     // The merged results were solved with the source model's solver.
     private void updateModelMetadata( cAnalysisModel pAnalysisModelSource, cAnalysisModel pAnalysisModel )
     {
        pAnalysisModel.TypeSolver = pAnalysisModelSource.TypeSolver;
     }

     // ***********************************************************************
     // * ELIGIBILITY CHECKS
     // ***********************************************************************

     static internal bool ResolveModelDifferencesFlag(ref bool bIgnoreModelDifferencesMerge, ref bool bIsOverridden, ref string sEnvName)
     {
        // The environment variable wins when it parses as an integer: 0 gives false and any other
        // integer, such as 2, gives true. If it is unset or non-numeric, such as yes, the model's
        // flag is kept and bIsOverridden stays false.
        sEnvName = "SAPFIRE_MERGERESULTS_MODEL_DIFFERENCES_OK";
        bIsOverridden = false;

        bool bValue = bIgnoreModelDifferencesMerge;

        int intValue = 0;
        if (int.TryParse(Environment.GetEnvironmentVariable(sEnvName), out intValue))
        {
           bIsOverridden = true;
           bValue = intValue == 0 ? false : true;
        }

        return bValue;
     }

     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     private void copyResultsToTarget( int numRunTargetCurrent, string folderTarget, int nNumRunSourceCurrent, string folderSource )
     {
        // The target folder name comes from the target run number. The source subfolder name is
        // used only for source runs above 0, so run 0 reads files straight from folderSource.
        string sTarget = cScheduler.tagRunNameCompose(numRunTargetCurrent);

        string sSourceRunFolder = string.Empty;
        if (nNumRunSourceCurrent > 0)
        {
           sSourceRunFolder = cScheduler.tagRunNameCompose(nNumRunSourceCurrent);
        }

        string sTargetFull = folderTarget + Path.DirectorySeparatorChar + sTarget;
        // CreateDirectory succeeds when the folder already exists, so repeated merges into the
        // same run number reuse it.
        var directoryInfoTarget = Directory.CreateDirectory(sTargetFull);
        if (!directoryInfoTarget.Exists)
           throw new cException(cException.eExceptionType.GENERIC, "Target folder " + sTargetFull + " inaccessible");

        string sSourceFull = folderSource + Path.DirectorySeparatorChar + sSourceRunFolder;
        var directoryInfoSource = new DirectoryInfo(sSourceFull);
        if (!directoryInfoSource.Exists)
           throw new cException(cException.eExceptionType.GENERIC, "Source folder " + sSourceFull + " inaccessible");

        // GetFiles lists only files directly in the source folder. Subfolders are not copied, and
        // existing target files with the same name are overwritten.
        var directoryFiles = directoryInfoSource.GetFiles();
        int nNumResultFilesSource = 0;
        for (; nNumResultFilesSource < directoryFiles.Length; nNumResultFilesSource++)
        {
           var fileInfoSource = directoryFiles[nNumResultFilesSource];
           string sPath = Path.Combine(sTargetFull, fileInfoSource.Name);
           fileInfoSource.CopyTo(sPath, true);
        }
        GC.KeepAlive(this);
     }

     // *********************************************************************************************************
     // * DISPOSAL
     // *********************************************************************************************************

     protected override void Dispose(bool disposing)
     {
        // base.Dispose(true) runs from finally; the finalizer path forwards to
        // base.Dispose(false).
        if (disposing)
        {
           try
           {
           }
           finally
           {
              base.Dispose(true);
           }
        }
        else
        {
           base.Dispose(false);
        }
     }

     /// <summary>
     /// Assignment is not validated; an empty or null folder is rejected only when Run starts.
     /// </summary>
     public string FolderSource
     {
        get { return m_FolderSource; }
        set { m_FolderSource = value; }
     }
  }
}
