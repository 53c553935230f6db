/*
 * Relays progress, messages, cancel checks and frame results from an analysis to a callback
 * service and a callback response. A failed callback becomes a debug print, or a cException for
 * AdviseBegin and AdviseFinalize. The service is either one passed to SetService or a
 * cCallbackService that SetCallback builds around an ICallback using the current Handle. Besides
 * the direct Advise calls there is a queued path: EnqueueMessage and SetPendingCancel feed a
 * ConcurrentQueue that a Timer drains in OnTimer, merging entries into fewer callbacks and caching
 * any cancel answer in cancelRequested. The timer starts in BeginAdvise for handle 0 or on the
 * first queued call, and StopTimer drains what remains before the queue is dropped.
 */
using System;
using System.Collections.Concurrent;
using System.Diagnostics;
using System.Runtime.InteropServices;
using System.Threading;
using ZENLELIX.SAPFire;

internal class ProgressReporter : IDisposable
{
    /// <summary>
    /// Identifies this reporter in every callback; a value of 0 also makes BeginAdvise start the
    /// timer, and FinalizeAdvise stops it for parent 0.
    /// </summary>
    private int handle;
    /// <summary>
    /// Service created by SetCallback; in that case callbackService points to the same object,
    /// otherwise it holds the SetService argument.
    /// </summary>
    private cCallbackService ownedService;
    private ICallbackService callbackService;
    private ICallbackResponse callbackResponse;
    private int responseHandle;
    private Timer timer;
    private ConcurrentQueue<cMessage> messages;
    /// <summary>
    /// True while no OnTimer pass is running; OnTimer returns at once when it is false, so a tick
    /// arriving during a pass does nothing.
    /// </summary>
    private bool timerIdle;
    /// <summary>
    /// Cancel level waiting to be sent; -1 means none, and OnTimer takes the maximum of this and
    /// every queued kCancel.
    /// </summary>
    private int pendingCancel;
    /// <summary>
    /// Latest cancel answer from the timer; once true it stays true until StartTimer resets it.
    /// </summary>
    private bool cancelRequested;
    private unsafe cHandle* nativeHandle;

    internal ProgressReporter()
    {
        timerIdle = true;
    }

    private void DisposeManaged()
    {
        StopTimer();
        ReleaseNative();
    }

    /// <summary>
    /// Callbacks are released before the native handle is cleared through Module1.ClearHandle and
    /// freed with a size of 8, the size of NativeHandle. Nulling the field keeps a second call from
    /// touching the handle again.
    /// </summary>
    private unsafe void ReleaseNative()
    {
        ReleaseCallbacks();
        callbackResponse = null;
        responseHandle = 0;
        cHandle* ptr = nativeHandle;
        if (ptr != null)
        {
            Module1.ClearHandle((NativeHandle*)ptr);
            Module1.FreeHandle(ptr, 8uL);
        }
        nativeHandle = null;
    }

    internal void SetResponse(ICallbackResponse pCallbackResponse, int iHandle)
    {
        if (pCallbackResponse == null)
        {
            throw new cException(cException.eExceptionType.NULL_ARGUMENT, "pCallbackResponse");
        }
        callbackResponse = pCallbackResponse;
        responseHandle = iHandle;
    }

    internal void ClearResponse()
    {
        callbackResponse = null;
        responseHandle = 0;
    }

    internal void SetService(ICallbackService pCallbackService)
    {
        if (pCallbackService == null)
        {
            throw new cException(cException.eExceptionType.NULL_ARGUMENT, "pCallbackService");
        }
        // The previous service is released, and the timer stopped, before the new one is stored.
        ReleaseCallbacks();
        callbackService = pCallbackService;
    }

    internal void SetCallback(ICallback pCallback)
    {
        if (pCallback == null)
        {
            throw new cException(cException.eExceptionType.NULL_ARGUMENT, "pCallback");
        }
        ReleaseCallbacks();
        // The wrapper takes the current handle, so Handle must be set before SetCallback for the
        // callbacks to carry it.
        cCallbackService pService = new cCallbackService(handle, pCallback);
        ownedService = pService;
        callbackService = pService;
    }

    internal void ReleaseCallbacks()
    {
        // Stopping the timer first drains the queue through the old service and keeps a later tick
        // from calling a service that is being disposed.
        StopTimer();
        // When one object fills both fields it is disposed once; otherwise each is disposed if it
        // implements IDisposable, including a service passed to SetService.
        if (object.ReferenceEquals(ownedService, callbackService))
        {
            (ownedService as IDisposable)?.Dispose();
        }
        else
        {
            (ownedService as IDisposable)?.Dispose();
            (callbackService as IDisposable)?.Dispose();
        }
        ownedService = null;
        callbackService = null;
    }

    internal int Handle
    {
        set
        {
            handle = value;
        }
        get
        {
            return handle;
        }
    }

    internal cCallbackService OwnedCallbackService => ownedService;

    internal unsafe cHandle* HandlePointer => nativeHandle;

    internal void BeginAdvise()
    {
        if (callbackService != null)
        {
            // Only the top-level reporter, handle 0, runs the message timer from the start; others
            // start it on their first queued call.
            if (handle == 0)
            {
                StartTimer();
            }
            try
            {
                callbackService.AdviseBegin(handle);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseBegin()] [" + handle + "] Error: " + ex.Message);
                throw new cException(cException.eExceptionType.CALLBACK, "AdviseBegin");
            }
        }
        GC.KeepAlive(this);
    }

    internal void FinalizeAdvise(int iHandleParent, int iResult)
    {
        if (callbackService != null)
        {
            // Stopping at parent 0 flushes queued messages before AdviseFinalize, because
            // StopTimer runs one last OnTimer pass.
            if (iHandleParent == 0)
            {
                StopTimer();
            }
            try
            {
                callbackService.AdviseFinalize(iHandleParent, iResult);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseFinalize()] [" + iHandleParent + "] Error: " + ex.Message);
                throw new cException(cException.eExceptionType.CALLBACK, "AdviseFinalize");
            }
        }
        GC.KeepAlive(this);
    }

    internal void FinalizeAdviseWith(int iResult)
    {
        FinalizeAdvise(handle, iResult);
    }

    internal void UpdateMax(int iProgressMax)
    {
        if (callbackService != null)
        {
            try
            {
                callbackService.AdviseUpdateMax(handle, iProgressMax);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseUpdateMax()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
    }

    [return: MarshalAs(UnmanagedType.U1)]
    internal bool UpdateAndCheckCancel(int iHandleParent, int iProgressCurrent, string pMsg, int kMsg, int kCancel)
    {
        // A missing service or a failed call reads as no cancel.
        bool result = false;
        if (callbackService != null)
        {
            try
            {
                result = callbackService.AdviseUpdateAndCheckCancel(iHandleParent, iProgressCurrent, pMsg, kMsg, kCancel);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseUpdateAndCheckCancel()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
        return result;
    }

    [return: MarshalAs(UnmanagedType.U1)]
    internal bool UpdateProgress(int iProgressCurrent, string pMsg, int kMsg, int kCancel)
    {
        return UpdateAndCheckCancel(handle, iProgressCurrent, pMsg, kMsg, kCancel);
    }

    internal void PostMessage(string pMsg, int kMsg)
    {
        PostAdviseMessage(handle, pMsg, kMsg);
    }

    internal void PostAdviseMessage(int iHandle, string pMsg, int kMsg)
    {
        if (callbackService != null)
        {
            try
            {
                callbackService.AdvisePostMessage(iHandle, pMsg, kMsg);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdvisePostMessage()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
    }

    internal void EndAdvise(int iResult, string pMsg, int kMsg)
    {
        if (callbackService != null)
        {
            try
            {
                callbackService.AdviseEnd(handle, iResult, pMsg, kMsg);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseEnd()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
    }

    [return: MarshalAs(UnmanagedType.U1)]
    internal bool CheckCancel(int kCancel)
    {
        bool result = false;
        if (callbackService != null)
        {
            try
            {
                result = callbackService.AdviseCheckCancel(handle, kCancel);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::AdviseCheckCancel()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
        return result;
    }

    internal void HandleError(string pMsg, int kMsg)
    {
        if (callbackService != null)
        {
            try
            {
                callbackService.HandleError(handle, pMsg, kMsg);
            }
            catch (Exception ex)
            {
                Debug.Print("[*** cCallback::HandleError()] [" + handle + "] Error: " + ex.Message);
            }
        }
        GC.KeepAlive(this);
    }

    internal unsafe void ReportFrameResults(int iStep, double* pResult, int* pResultCode, int iSize, double* pRestart, int iRestart, int kIterationMax, int kIterationTotal, int elapsedSeconds, double totalProgress, int* Abort, int iSegmentCountX, int iIntegrationPoint, int iSegmentCountZ, int* seg_size, int* warn_bits)
    {
        if (callbackResponse != null)
        {
            try
            {
                // Each wrapper gets its count minus one; with 4 segments in X, 3 integration
                // points and 2 in Z, the result list gets 4*3*2-1 = 23 and the restart list gets
                // 2.
                using (PointerIntList resultCodes = new PointerIntList(pResultCode, iSegmentCountX - 1))
                using (PointerDoubleList restartList = new PointerDoubleList(pRestart, iIntegrationPoint - 1))
                using (PointerDoubleList resultList = new PointerDoubleList(pResult, iSegmentCountX * iIntegrationPoint * iSegmentCountZ - 1))
                {
                    // Abort and seg_size are in-out values: they are copied to locals, passed by
                    // ref, and written back only when the callback returns normally. warn_bits
                    // becomes 0 in that case and 1 on any exception. With no response set, none of
                    // the pointers is touched.
                    int segmentSize = *seg_size;
                    int abortFlag = *Abort;
                    callbackResponse.FrameResponseExternalResults(responseHandle, resultList, resultCodes, iSize, restartList, iRestart, kIterationMax, kIterationTotal, elapsedSeconds, totalProgress, ref abortFlag, iSegmentCountX, iIntegrationPoint, iSegmentCountZ, ref segmentSize);
                    *warn_bits = 0;
                    *seg_size = segmentSize;
                    *Abort = abortFlag;
                }
            }
            catch (Exception)
            {
                *warn_bits = 1;
            }
        }
        GC.KeepAlive(this);
    }

    [return: MarshalAs(UnmanagedType.U1)]
    internal bool EnqueueMessage(int iProgressCurrent, string pMsg, int kMsg, int kCancel)
    {
        // The first queued call starts the timer if it is not running; the returned flag is the
        // answer from earlier ticks, not a check of this message.
        if (!IsTimerRunning())
        {
            StartTimer();
        }
        cMessage item = new cMessage
        {
            iProgressCurrent = iProgressCurrent,
            kMsg = kMsg,
            kCancel = kCancel,
            sMsg = pMsg
        };
        messages.Enqueue(item);
        GC.KeepAlive(this);
        return cancelRequested;
    }

    [return: MarshalAs(UnmanagedType.U1)]
    internal bool SetPendingCancel(int kCancel)
    {
        if (!IsTimerRunning())
        {
            StartTimer();
        }
        // A negative kCancel leaves any pending level in place.
        if (kCancel >= 0)
        {
            pendingCancel = kCancel;
        }
        return cancelRequested;
    }

    [return: MarshalAs(UnmanagedType.U1)]
    private bool IsTimerRunning()
    {
        int result;
        if (messages != null && timer != null)
        {
            result = 1;
        }
        else
        {
            result = 0;
        }
        return result != 0;
    }

    [return: MarshalAs(UnmanagedType.U1)]
    private bool StartTimer()
    {
        try
        {
            messages = new ConcurrentQueue<cMessage>();
            pendingCancel = -1;
            cancelRequested = false;
            // The first tick comes after 100 ms, then one every 250 ms; OnTimer ignores its state
            // argument.
            timer = new Timer(OnTimer, this, 100, 250);
            return true;
        }
        catch (Exception)
        {
            return false;
        }
    }

    [return: MarshalAs(UnmanagedType.U1)]
    private bool StopTimer()
    {
        if (!IsTimerRunning())
        {
            return true;
        }
        try
        {
            if (timer != null)
            {
                using AutoResetEvent autoResetEvent = new AutoResetEvent(false);
                // Disabling the timer and waiting on the handle given to Dispose ensures that no
                // tick is still running when the final drain starts.
                timer.Change(Timeout.Infinite, Timeout.Infinite);
                timer.Dispose(autoResetEvent);
                autoResetEvent.WaitOne();
            }
            // One synchronous pass sends whatever is still queued while the queue still exists.
            OnTimer(null);
            cNonblockingWait.WaitForBoolean(timerIdle, 100);
            timer = null;
            (messages as IDisposable)?.Dispose();
            messages = null;
            return true;
        }
        catch (Exception)
        {
            return false;
        }
    }

    private void OnTimer(object sender)
    {
        cMessage message = null;
        // Skips the tick if the timer was stopped or a previous pass is still busy.
        if (!IsTimerRunning() || !timerIdle)
        {
            return;
        }
        timerIdle = false;
        try
        {
            message = null;
            int kCancel = pendingCancel;
            bool bCancel = false;
            string sMsgKind1 = null;
            int iProgressCurrent = -1;
            string sMsgKind0 = null;
            bool bUpdated = false;
            bool bDequeued = false;
            while (messages.TryDequeue(out message))
            {
                bDequeued = true;
                // Progress and cancel level keep the highest value seen across all drained
                // entries.
                kCancel = Math.Max(kCancel, message.kCancel);
                iProgressCurrent = Math.Max(iProgressCurrent, message.iProgressCurrent);
                int kMsg = message.kMsg;
                switch (kMsg)
                {
                    // For kinds 0 and 1 only the latest text survives; earlier text of the same
                    // kind is overwritten and never sent.
                    case 0:
                        sMsgKind0 = message.sMsg;
                        message.sMsg = null;
                        break;
                    case 1:
                        sMsgKind1 = message.sMsg;
                        message.sMsg = null;
                        break;
                    // Kinds above 1 are sent at once in queue order, after any held kind-1 text,
                    // so that text goes out before them. Negative kinds send nothing but still
                    // count toward progress and cancel.
                    default:
                        if (kMsg > 1)
                        {
                            if (sMsgKind1 != null)
                            {
                                bCancel = UpdateAndCheckCancel(handle, iProgressCurrent, sMsgKind1, 1, kCancel);
                                sMsgKind1 = null;
                            }
                            bCancel = UpdateAndCheckCancel(handle, iProgressCurrent, message.sMsg, kMsg, kCancel);
                            bUpdated = true;
                        }
                        break;
                }
                (message as IDisposable)?.Dispose();
            }
            // After draining, the pass sends a progress-only update when no text is held, then
            // held kind-0 text, then held kind-1 text, each with the merged progress and cancel
            // level. If nothing was sent, a plain CheckCancel runs and clears the pending level.
            // Example: entries (10, kind 0, A), (20, kind 1, B) and (15, kind 0, C) give two
            // calls, (20, C, 0) then (20, B, 1).
            if (bDequeued || kCancel >= 0)
            {
                if (sMsgKind1 == null && sMsgKind0 == null && iProgressCurrent >= 0)
                {
                    bCancel = UpdateAndCheckCancel(handle, iProgressCurrent, null, 0, kCancel);
                    bUpdated = true;
                }
                if (sMsgKind0 != null)
                {
                    bCancel = UpdateAndCheckCancel(handle, iProgressCurrent, sMsgKind0, 0, kCancel);
                    sMsgKind0 = null;
                    bUpdated = true;
                }
                if (sMsgKind1 != null)
                {
                    bCancel = UpdateAndCheckCancel(handle, iProgressCurrent, sMsgKind1, 1, kCancel);
                    sMsgKind1 = null;
                    bUpdated = true;
                }
                else if (!bUpdated && kCancel >= 0)
                {
                    bCancel = CheckCancel(kCancel);
                    pendingCancel = -1;
                }
            }
            // Only a true answer is stored, so one cancel sticks until the timer is restarted.
            if (bCancel)
            {
                cancelRequested = bCancel;
            }
        }
        finally
        {
            timerIdle = true;
        }
    }

    protected virtual void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
    {
        // Both paths end in ReleaseNative, which also releases callbacks; the disposing path stops
        // the timer first.
        if (disposing)
        {
            DisposeManaged();
            return;
        }
        ReleaseNative();
    }

    public void Dispose()
    {
        Dispose(true);
        GC.SuppressFinalize(this);
        GC.KeepAlive(this);
    }
}
