/*
 * Declares the progress and cancel callbacks that a run reports through, each keyed by the run's
 * tag. It also declares a results callback and an 8-byte handle struct. The methods that return
 * bool marshal their result as a one-byte value.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    public interface ICallbackService
    {
        void AdviseBegin(int iTagRun);

        void AdviseFinalize(int iTagRun, int kComplete);

        void AdviseUpdateMax(int iTagRun, int iProgressMax);

        /// <summary>
        /// Reports progress and returns the callee's answer on whether to cancel.
        /// </summary>
        [return: MarshalAs(UnmanagedType.U1)]
        bool AdviseUpdateAndCheckCancel(int iTagRun, int iProgressCurrent, string sMsg, int kMsg, int kCancel);

        void AdvisePostMessage(int iTagRun, string sMsg, int kMsg);

        void AdviseEnd(int iTagRun, int kComplete, string sMsg, int kMsg);

        [return: MarshalAs(UnmanagedType.U1)]
        bool AdviseCheckCancel(int iTagRun, int kCancel);

        void HandleError(int iTagRun, string sMsg, int kMsg);
    }

    /// <summary>
    /// The caller's progress and cancel callback; the callback service hands every call on to it.
    /// </summary>
    public interface ICallback : ICallbackService
    {
    }

    public interface ICallbackResponse
    {
        /// <summary>
        /// iAbort and nSegmentSize are passed by reference, so the implementation can write values
        /// back to the caller.
        /// </summary>
        void FrameResponseExternalResults(int iHandle, System.Collections.Generic.IList<double> rResult, System.Collections.Generic.IList<int> kResultCode, int iSize, System.Collections.Generic.IList<double> rRestart, int iRestart, int kIterationMax, int kIterationTotal, int iElapsedSeconds, double rTotalProgress, ref int iAbort, int nSegmentX, int nIntegrationPoint, int nSegmentZ, ref int nSegmentSize);
    }

    /// <summary>
    /// Same 8-byte layout, a single long, as the native class handle.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Size = 8)]
    [NativeCppClass]
    [CLSCompliant(false)]
    public struct cHandle
    {
        long _handle;
    }
}
