/*
 * Carries one analysis job's settings and state as plain fields: step, index and total, a result
 * pointer, case orders, file paths, arguments, the model, a child queue of the job type
 * ParallelRunner consumes, a cancellation source, error text and a process.
 */
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Diagnostics;
using System.Threading;
using ZENLELIX.SAPFire;

internal class AnalysisJob
{
    internal ProcessStep Step;
    internal int Index;
    internal int Total;
    internal unsafe int* ResultPointer;
    internal List<int> SequentialOrder;
    internal string InputPath;
    internal string OutputPath;
    internal string LogPath;
    internal string Arguments;
    internal cAnalysisModel Model;
    internal List<int> ParallelOrder;
    internal BlockingCollection<AnalysisJob> ChildQueue;
    internal Stack<ProcessStep> StepStack;
    internal CancellationTokenSource CancelSource;
    internal string ErrorMessage;
    internal Process Process;

    public AnalysisJob()
    {
    }
}
