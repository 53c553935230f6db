/*
 * Base for schedulers that run an analysis model's cases as parallel jobs. Run resets the exit
 * code, starts the job's parallel run and asks the subclass for an order through GetOrder. When
 * GetOrder returns false, Run falls back to one job per case to run. It then passes the groups,
 * the sequential list and numJob to RunJobs. Afterwards the run is finalized, and the model is
 * also written when SaveAfterRun is set. SetJobIndex and MergeJobLogs are static helpers that
 * prepare one job's model and merge its log back into the target.
 */
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    public abstract class cSchedulerParallel : cScheduler
    {
        /// <summary>
        /// Job count handed to RunJobs; the default comes from Module1.DefaultNumJob, and copies
        /// take the source's value.
        /// </summary>
        private int numJob;

        public int NumJob
        {
            get
            {
                return numJob;
            }
            set
            {
                numJob = value;
            }
        }

        protected override string Type => "PARALLEL";

        /// <summary>
        /// Returning false tells Run to use its own order; orderParallel groups case numbers into
        /// jobs, and orderSequential lists the cases in one order.
        /// </summary>
        [return: MarshalAs(UnmanagedType.U1)]
        protected abstract bool GetOrder(cAnalysisModel pAnalysisModel, ref List<int> orderSequential, ref List<List<int>> orderParallel);

        internal cSchedulerParallel(cSchedulerParallel copier)
        {
            bool initialized = false;
            try
            {
                InitializeFrom(copier);
                initialized = true;
            }
            finally
            {
                // If copying throws, the base is disposed before the exception leaves the
                // constructor.
                if (!initialized)
                {
                    base.Dispose(true);
                }
            }
        }

        internal cSchedulerParallel()
        {
            bool initialized = false;
            try
            {
                numJob = global::Module1.DefaultNumJob();
                GC.KeepAlive(this);
                initialized = true;
            }
            finally
            {
                if (!initialized)
                {
                    base.Dispose(true);
                }
            }
        }

        internal override void InitializeFrom(cScheduler copier)
        {
            base.InitializeFrom(copier);
            // A copier of another scheduler type passes on only the base settings.
            if (copier is cSchedulerParallel source)
            {
                numJob = source.numJob;
            }
        }

        internal override void Run(cAnalysisModel pAnalysisModel)
        {
            InitializeRun(pAnalysisModel);
            List<int> orderSequential = new List<int>();
            List<List<int>> orderParallel = new List<List<int>>();
            if (!GetOrder(pAnalysisModel, ref orderSequential, ref orderParallel))
            {
                // Without an order every case set to run is its own job.
                orderSequential = caseListToRun(pAnalysisModel);
                // Example: cases 3 and 5 to run give orderParallel [[3], [5]].
                orderParallel = orderSequential.ConvertAll(jcase => new List<int> { jcase });
            }
            RunJobs(pAnalysisModel, orderParallel, orderSequential, numJob);
            if (SaveAfterRun)
                FinalizeRun(pAnalysisModel);
            else
                pAnalysisModel.Job.ParallelRunFinalize();
        }

        protected void InitializeRun(cAnalysisModel pAnalysisModel)
        {
            pAnalysisModel.ExitCode = 0;
            pAnalysisModel.Job.ParallelRunInit();
            GC.KeepAlive(this);
        }

        protected void FinalizeRun(cAnalysisModel pAnalysisModel)
        {
            pAnalysisModel.Job.ParallelRunFinalize();
            pAnalysisModel.WriteSelf();
            GC.KeepAlive(this);
        }

        internal static void SetJobIndex(cAnalysisModel pAnalysisModel, int iTagRun)
        {
            // The tag goes by ref to ParallelRunSetup, and all log items are then removed from
            // this model.
            pAnalysisModel.Job.ParallelRunSetup(ref iTagRun);
            pAnalysisModel.RemoveLogItemAll();
        }

        internal static void MergeJobLogs(cAnalysisModel pAnalysisModelSource, cAnalysisModel pAnalysisModelTarget, int iTagRun)
        {
            pAnalysisModelTarget.Job.ParallelRunMerge(ref iTagRun, pAnalysisModelSource);
            cScheduler.MergeMessageLog(pAnalysisModelSource, pAnalysisModelTarget);
        }

        protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
        {
            if (disposing)
            {
                // The return inside try still runs the finally, so the disposing path always
                // reaches base.Dispose(true).
                try
                {
                    return;
                }
                finally
                {
                    base.Dispose(true);
                }
            }
            base.Dispose(false);
        }
    }
}
