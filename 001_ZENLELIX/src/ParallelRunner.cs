/*
 * Drains the Jobs queue with Parallel.ForEach under Options, handing each AnalysisJob to
 * Module1.a, and records a failure in ExitCode and ErrorText. Options and Jobs start null and must
 * be set before Run.
 */
using System;
using System.Collections.Concurrent;
using System.Threading.Tasks;
using System.Diagnostics;

internal class ParallelRunner
{
    public ParallelOptions Options;

    public BlockingCollection<AnalysisJob> Jobs;

    public int ExitCode;

    public string ErrorText;

    public void Run(object sender)
    {
        var blockingCollection = Jobs.GetConsumingEnumerable();
        var enumerablePartitionerOptions = EnumerablePartitionerOptions.NoBuffering;
        // NoBuffering makes each worker take one job at a time from the consuming enumerable,
        // which waits for new jobs until the collection is marked complete.
        var orderablePartitioner = Partitioner.Create(blockingCollection, enumerablePartitionerOptions);
        try
        {
            ParallelLoopResult parallelLoopResult = Parallel.ForEach(orderablePartitioner, Options, new Action<AnalysisJob>(Module1.a));
        }
        catch (OperationCanceledException ex)
        {
            Debug.Print("[cRun::Run()] Parallel run loop cancelled: " + ex.Message);
        }
        catch (Exception ex2)
        {
            Debug.Print("[cRun::Run()] Exception in parallel run loop: " + ex2.Message);
            ExitCode = -1;
            ErrorText = "Error running analysis process: " + ex2.Message;
        }
        GC.KeepAlive(this);
    }

    public ParallelRunner()
    {
        Options = null;
        Jobs = null;
        ExitCode = 0;
        ErrorText = null;
    }
}
