/*
 * Runs every case selected by caseListToRun as one sequential batch on the analysis model. Run
 * brackets the batch between the job's ParallelRunInit and ParallelRunFinalize, and writes the
 * model afterwards only when SaveAfterRun is set.
 */
using System;
using System.Collections.Generic;

namespace ZENLELIX.SAPFire
{
  public class cSchedulerSerial : cScheduler
  {
     /// <summary>
     /// Starts false in the default constructor and is copied from another cSchedulerSerial by
     /// InitializeFrom.
     /// </summary>
     private bool m_bRunParallel;

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected override string Type
     {
        get { return "SERIES"; }
     }

     // *********************************************************************************************************
     // * PUBLIC
     // *********************************************************************************************************

     internal cSchedulerSerial(cSchedulerSerial copier) : base()
     {
        // preSuccess stays false if InitializeFrom throws, and the finally block then disposes the
        // base before the exception propagates.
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

     internal cSchedulerSerial() : base()
     {
        var preSuccess = false;
        try
        {
           {
               m_bRunParallel = false;
           }
           preSuccess = true;
        }
        finally
        {
           if (!preSuccess) base.Dispose(true);
        }
     }

     internal override void InitializeFrom(cScheduler copier)
     {
        base.InitializeFrom(copier);

        // Base state is always copied; this flag is copied only when copier is also a
        // cSchedulerSerial.
        cSchedulerSerial source = copier as cSchedulerSerial;
        if (source != null)
        {
           this.m_bRunParallel = source.m_bRunParallel;
           return;
        }

        return;
     }

     internal override void Run(cAnalysisModel pAnalysisModel)
     {
        // The exit code is reset before the job is initialized, so a value left by an earlier run
        // does not carry over.
        pAnalysisModel.ExitCode = 0;
        pAnalysisModel.Job.ParallelRunInit();
        List<int> listCase = caseListToRun(pAnalysisModel);
        List<List<int>> listJob = new List<List<int>>();
        // All cases form a single job. With no cases the job list stays empty, and RunJobs is
        // still called with it.
        if (listCase.Count > 0)
           listJob.Add(listCase);
        RunJobs(pAnalysisModel, listJob, listCase, 1);
        pAnalysisModel.Job.ParallelRunFinalize();
        if (SaveAfterRun)
           pAnalysisModel.WriteSelf();
     }

     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     private void RunSeries(object p)
     {
        // Casts the object argument, so anything other than a cAnalysisModel throws
        // InvalidCastException.
        cAnalysisModel pAnalysisModel = (cAnalysisModel)p;
        this.Run(pAnalysisModel);
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

     protected override void Dispose(bool disposing)
     {
        // On the managed path, base disposal runs from finally.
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
  }
}
