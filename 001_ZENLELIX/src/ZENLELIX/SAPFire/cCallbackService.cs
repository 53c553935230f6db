/*
 * Passes each ICallbackService call unchanged to the wrapped ICallback and returns its results. It
 * also holds a helper that pauses the calling thread unless a flag is set.
 */
using System;
using System.Threading;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Callback service that hands every call on to the caller's ICallback.
    /// </summary>
    internal class cCallbackService : ICallbackService
    {
        /// <summary>
        /// Target of every forwarded call; it is set once in the constructor.
        /// </summary>
        private ICallback m_pCallback;

        internal cCallbackService(int iHandle, ICallback pCallback)
        {
            m_pCallback = pCallback;
        }

        /// <summary>
        /// Each forwarding call runs synchronously on the caller's thread, with the arguments as
        /// given.
        /// </summary>
        public void AdviseBegin(int iTagRun) { m_pCallback.AdviseBegin(iTagRun); }

        public void AdviseFinalize(int iTagRun, int kComplete) { m_pCallback.AdviseFinalize(iTagRun, kComplete); }

        public void AdviseUpdateMax(int iTagRun, int iProgressMax) { m_pCallback.AdviseUpdateMax(iTagRun, iProgressMax); }

        /// <summary>
        /// Returns the callback's answer unchanged.
        /// </summary>
        public bool AdviseUpdateAndCheckCancel(int iTagRun, int iProgressCurrent, string sMsg, int kMsg, int kCancel)
        {
            return m_pCallback.AdviseUpdateAndCheckCancel(iTagRun, iProgressCurrent, sMsg, kMsg, kCancel);
        }

        public void AdvisePostMessage(int iTagRun, string sMsg, int kMsg) { m_pCallback.AdvisePostMessage(iTagRun, sMsg, kMsg); }

        public void AdviseEnd(int iTagRun, int kComplete, string sMsg, int kMsg) { m_pCallback.AdviseEnd(iTagRun, kComplete, sMsg, kMsg); }

        public bool AdviseCheckCancel(int iTagRun, int kCancel) { return m_pCallback.AdviseCheckCancel(iTagRun, kCancel); }

        public void HandleError(int iTagRun, string sMsg, int kMsg) { m_pCallback.HandleError(iTagRun, sMsg, kMsg); }
    }

    internal static class cNonblockingWait
    {
        /// <summary>
        /// Returns at once when bValue is set, else after iMilliseconds.
        /// </summary>
        internal static bool WaitForBoolean(bool bValue, int iMilliseconds)
        {
            // bValue is a copy taken at the call, so a flag set during the sleep is not seen. For
            // example, WaitForBoolean(false, 50) sleeps 50 ms and returns false.
            if (!bValue)
                Thread.Sleep(iMilliseconds);
            return bValue;
        }
    }
}
