/*
 * Scopes exclusive access to one cAnalysisModel by wrapping Monitor on that model object. The
 * constructor takes the lock with no time limit, and Exit or Dispose releases it, so a using block
 * holds the model for its extent. The held flag records whether this instance owns the lock, and
 * every enter method does nothing when it is already true, so repeated enters never nest and a
 * single Exit releases. The Enter methods throw an exception built from a fixed HRESULT when the
 * lock is not obtained, while the Try methods return false.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Threading;
using ZENLELIX.SAPFire;

internal class MonitorLock : IDisposable
{
    /// <summary>
    /// The model itself serves as the lock object, so every MonitorLock built on the same model
    /// contends for the same monitor.
    /// </summary>
    private object lockObject;
    private bool held;

    public MonitorLock(cAnalysisModel pAnalysisModel)
    {
        lockObject = pAnalysisModel;
        held = false;
        EnterWithTimeoutMs(Timeout.Infinite);
    }

    [return: MarshalAs(UnmanagedType.U1)]
    public bool IsHeld()
    {
        return held;
    }

    [SpecialName]
    public string StatusText()
    {
        string result;
        if (held)
        {
            result = StringConstants.EmptyText;
        }
        else
        {
            result = StringConstants.NullText;
        }
        return result;
    }

    public void EnterWithTimeout(TimeSpan timeout)
    {
        if (!held)
        {
            // Monitor.TryEnter sets held through the ref argument only when it takes the lock, and
            // it rejects a ref flag that is already true, which the !held guard prevents.
            Monitor.TryEnter(lockObject, timeout, ref held);
            if (!held)
            {
                throw Marshal.GetExceptionForHR(-2147024638);
            }
        }
        GC.KeepAlive(this);
    }

    public void Enter()
    {
        if (!held)
        {
            Monitor.TryEnter(lockObject, Timeout.Infinite, ref held);
            if (!held)
            {
                throw Marshal.GetExceptionForHR(-2147024638);
            }
        }
        GC.KeepAlive(this);
    }

    public void EnterWithTimeoutMs(int iMillisecondsTimeout)
    {
        if (!held)
        {
            Monitor.TryEnter(lockObject, iMillisecondsTimeout, ref held);
            if (!held)
            {
                throw Marshal.GetExceptionForHR(-2147024638);
            }
        }
        GC.KeepAlive(this);
    }

    [return: MarshalAs(UnmanagedType.U1)]
    public bool TryEnter(TimeSpan timeout)
    {
        if (!held)
        {
            Monitor.TryEnter(lockObject, timeout, ref held);
            if (!held)
            {
                return false;
            }
        }
        return true;
    }

    [return: MarshalAs(UnmanagedType.U1)]
    public bool TryEnterMs(int iMillisecondsTimeout)
    {
        if (!held)
        {
            Monitor.TryEnter(lockObject, iMillisecondsTimeout, ref held);
            if (!held)
            {
                return false;
            }
        }
        return true;
    }

    public void Exit()
    {
        if (held)
        {
            Monitor.Exit(lockObject);
            held = false;
        }
    }

    protected virtual void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
    {
        if (disposing)
        {
            Exit();
        }
    }

    public void Dispose()
    {
        Dispose(true);
        GC.SuppressFinalize(this);
        GC.KeepAlive(this);
    }
}
