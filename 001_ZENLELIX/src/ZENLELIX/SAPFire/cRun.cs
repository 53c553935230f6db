/*
 * Drains a blocking queue of analysis jobs in parallel, passing each job's fields to its own
 * model's Procedure. cJobArgs bundles per-job data with state shared across jobs: the queue, the
 * core stack, the cancellation source and a pointer to a completion counter. Run blocks until the
 * queue is completed and empty or the loop is cancelled. Cancellation is only logged, while any
 * other exception is recorded in errorCode and errorMsg.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Threading;
using System.Threading.Tasks;
using System.Collections.Concurrent;

namespace ZENLELIX.SAPFire
{
    internal class cCore
    {
        internal int iTagRun;
        internal string clientId;
    }

    internal class cJobArgs
    {
        internal cCore pCore;
        internal int nCore;
        internal int nTagRun;
        /// <summary>
        /// Raw pointer to a counter stored outside this object; Procedure receives the address
        /// itself, not a copy of the count.
        /// </summary>
        internal unsafe int* nTagRunCompleted;
        internal System.Collections.Generic.List<int> listCase;
        internal string modelFileNameRoot;
        internal string file;
        internal string path;
        internal string exeFileName;
        internal cAnalysisModel pAnalysisModel;
        internal System.Collections.Generic.List<int> listSequential;
        internal BlockingCollection<cJobArgs> queueJob;
        internal Stack<cCore> stackCore;
        internal CancellationTokenSource cts;
        internal string modelFileName;
        internal Process pProcess;
    }

    internal class cRun
    {
        
        /// <summary>
        /// Must be set before Run; a null value makes Parallel.ForEach throw inside the try, which
        /// is recorded as an error.
        /// </summary>
        public System.Threading.Tasks.ParallelOptions parallelOptions = null;
        public BlockingCollection<cJobArgs> queueJob = null;
        /// <summary>
        /// Stays 0 unless a non-cancellation exception escapes the loop, in which case it becomes
        /// -1.
        /// </summary>
        public int errorCode = 0;
        public string errorMsg = null;

        public unsafe void Run(object obj)
        {
            // The consuming enumerable removes each job as it is taken and blocks while the queue
            // is empty. NoBuffering makes workers take one job at a time, so jobs are not held
            // back in worker-side buffers.
            Partitioner<cJobArgs> partitioner = Partitioner.Create(queueJob.GetConsumingEnumerable(), EnumerablePartitionerOptions.NoBuffering);
            try
            {
                ParallelLoopResult loopResult = Parallel.ForEach(partitioner, parallelOptions, new Action<cJobArgs>(
                    delegate (cJobArgs item)
                    {
                        item.pAnalysisModel.Procedure(item.pCore, item.nCore, item.nTagRun, item.nTagRunCompleted,
                                                      item.listCase, item.modelFileNameRoot, item.file, item.path, item.exeFileName, item.listSequential,
                                                      item.queueJob, item.stackCore, item.cts, item.modelFileName);
                    }));
            }
            catch (OperationCanceledException o)
            {   // Will be triggered for any thread being handled by the queue when CancellationTokenSource::Cancel() is called.
                Debug.Print("[cRun::Run()] Parallel run loop cancelled: " + o.Message);
            }
            catch (Exception e)
            {
                Debug.Print("[cRun::Run()] Exception in parallel run loop: " + e.Message);
                errorCode = -1;
                errorMsg = "Error running analysis process: " + e.Message;
            }
        }
    }
}
