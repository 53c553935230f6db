/*
 * Wraps a native analysis-model object, held as a raw pointer, and routes run settings, run
 * control and progress callbacks to helper objects. Process, thread and mode settings and the save
 * flag are stored on the current scheduler, not on this class. The SetScheduler methods swap in a
 * scheduler of another kind that starts from the old one's settings. Run prepares the native side
 * and then hands this model to the scheduler, and callback registration goes through the shared
 * progress reporter. Most members end with GC.KeepAlive so this object cannot be finalized while a
 * delegated call is still using its native pointer.
 */
using System;
using ServiceWire;

namespace ZENLELIX.SAPFire
{
  public partial class cAnalysisModel : cTaggedObject
  {
    #region Enums

    public enum eTypeProcess
    {
      Auto = 0,
      GUI = 1,
      Analysis = 2
    }

    public enum eTypeThread
    {
      Auto = 0,
      GUI = 1,
      Analysis = 2
    }

    public enum eTypeSolver
    {
      Auto = 0,
      StandardOnly = 1,
      AdvancedOnly = 2,
      ParallelOnly = 3
    }

    public enum eTypeOptimization
    {
      All = 0,
      None = 1
    }

    public enum eTypeResolveConstraint
    {
      AutoResolve = 0,
      AlwaysResolve = 1,
      NeverResolve = 2
    }

    public enum eTypeMode
    {
      Auto = 0,
      x32bit = 1,
      x64bit = 2
    }

    #endregion

    private int kExitCode;
    private cJob pJob;
    private ProgressReporter pCallback;
    private cScheduler pScheduler;
    /// <summary>
    /// Points into the native object set through setWrappedObject and passed to every Module1 call
    /// in this class.
    /// </summary>
    private unsafe LargeBlock1176* pCastObject;

    #region .ctor and .dtor

    /// <summary>
    /// Disposes the scheduler, reporter and job, setting each to null, and then frees the native
    /// side.
    /// </summary>
    private void DisposeManaged()
    {
      // Release (unmanage) managed resources
      pScheduler?.Dispose();
      pScheduler = null;

      pCallback?.Dispose();
      pCallback = null;

      pJob?.Dispose();
      pJob = null;

      // Release (unmanage) unmanaged resources
      ReleaseUnmanaged();
    }

    #endregion

    #region Functions

    #region Properties

    public cJob Job => pJob;

    public eTypeProcess TypeProcess
    {
      set
      {
        // The cast goes by numeric value, so each member number here reaches the scheduler's enum
        // unchanged.
        pScheduler.TypeProcess = (cScheduler.eTypeProcess) value;
        GC.KeepAlive(this);
      }
      get
      {
        cScheduler.eTypeProcess eValue = pScheduler.TypeProcess;
        GC.KeepAlive(this);
        return (eTypeProcess) eValue;
      }
    }

    public eTypeThread TypeThread
    {
      set
      {
        pScheduler.TypeThread = (cScheduler.eTypeThread) value;
        GC.KeepAlive(this);
      }
      get
      {
        cScheduler.eTypeThread eValue = pScheduler.TypeThread;
        GC.KeepAlive(this);
        return (eTypeThread) eValue;
      }
    }

    public eTypeMode TypeMode
    {
      set
      {
        pScheduler.TypeMode = (cScheduler.eTypeMode) value;
        GC.KeepAlive(this);
      }
      get
      {
        cScheduler.eTypeMode eValue = pScheduler.TypeMode;
        GC.KeepAlive(this);
        return (eTypeMode) eValue;
      }
    }

    public bool SaveAfterRun
    {
      set
      {
        pScheduler.SaveAfterRun = value;
        GC.KeepAlive(this);
      }
      get
      {
        bool bValue = pScheduler.SaveAfterRun;
        GC.KeepAlive(this);
        return bValue;
      }
    }

    public cScheduler Scheduler => pScheduler;

    public cSchedulerSerial SetSchedulerSerial()
    {
      cSchedulerSerial pScheduler = new cSchedulerSerial();
      // The new scheduler copies its settings from the old one before the old one is disposed.
      // Reversing these steps would copy from an object that has already been released.
      pScheduler.InitializeFrom(this.pScheduler);

      this.pScheduler?.Dispose();
      this.pScheduler = pScheduler;

      return pScheduler;
    }

    public cSchedulerParallelAuto SetSchedulerParallelAuto()
    {
      cSchedulerParallelAuto pScheduler = new cSchedulerParallelAuto();
      pScheduler.InitializeFrom(this.pScheduler);

      this.pScheduler?.Dispose();
      this.pScheduler = pScheduler;

      return pScheduler;
    }

    public cSchedulerParallelUser SetSchedulerParallelUser()
    {
      cSchedulerParallelUser pScheduler = new cSchedulerParallelUser();
      pScheduler.InitializeFrom(this.pScheduler);

      this.pScheduler?.Dispose();
      this.pScheduler = pScheduler;

      return pScheduler;
    }

    public cSchedulerExternal SetSchedulerExternal()
    {
      cSchedulerExternal pScheduler = new cSchedulerExternal();
      pScheduler.InitializeFrom(this.pScheduler);

      this.pScheduler?.Dispose();
      this.pScheduler = pScheduler;

      return pScheduler;
    }

    #endregion

    public unsafe bool CanCloneSelfForResponseRecovery()
    {
      // A negative result means failure, in the HRESULT style: -1 gives false, while 0 or any
      // positive value gives true.
      int hResult = Module1.CanCloneSelf(pCastObject);

      bool bResult;
      if (hResult < 0)
        bResult = false;
      else
        bResult = true;

      GC.KeepAlive(this);
      return bResult;
    }

    public void Run()
    {
      // Native preparation comes first, so the scheduler always starts from a prepared native
      // state.
      Module1.PrepareRun();
      pScheduler.Run(this);
    }

    public void RegisterCallbackResponse(ICallbackResponse pCallback)
    {
      // Passes the model's Tag along with the response handler to the reporter.
      this.pCallback.SetResponse(pCallback, Tag);
      GC.KeepAlive(this);
    }

    public void UnregisterCallbackResponse()
    {
      pCallback.ClearResponse();
      GC.KeepAlive(this);
    }

    public void RegisterIntraProcessCallback(ICallback pCallback)
    {
      this.pCallback.SetCallback(pCallback);
      GC.KeepAlive(this);
    }

    public void UnregisterCallback()
    {
      pCallback.ReleaseCallbacks();
      GC.KeepAlive(this);
    }

    public void HandleError(string sMsg, int kMsg)
    {
      pCallback.HandleError(sMsg, kMsg);
      GC.KeepAlive(this);
    }

    #endregion

    #region Accessors

    internal int ExitCode { get => kExitCode; set => kExitCode = value; }
    internal ProgressReporter Callback => pCallback;

    internal unsafe void CommitNativeState()
    {
      Module1.CommitNativeState(pCastObject);
      GC.KeepAlive(this);
    }

    #endregion

    #region Overrides

    protected override unsafe void* getWrappedObject() => pCastObject;

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      pCastObject = (LargeBlock1176*) pWrappedObject;
    }

    /// <summary>
    /// Clears the exit code and replaces any existing scheduler with a new serial scheduler, so the
    /// defaults use serial scheduling.
    /// </summary>
    protected void InitSelfToDefault()
    {
      kExitCode = 0;
      pScheduler?.Dispose();
      pScheduler = new cSchedulerSerial();
    }

    protected unsafe LargeBlock1176* getCastObject() => pCastObject;

    /// <summary>
    /// Builds a new model through the server, copies the file name, and then fills the new model's
    /// native object from the buffer using the given factory.
    /// </summary>
    protected unsafe cAnalysisModel CloneSelf(CaltaZa.Buffer* bufferMem, CaltaZa.ObjectFactory* factory)
    {
      cAnalysisModel pModel = cServer.CreateAnalysisModel();
      pModel.FileName = FileName;

      // The buffer is read as a file-input buffer, so callers must pass memory of that kind.
      Module1.ReadModel(pModel.pCastObject, (CaltaZa.BufferFileIn*) bufferMem, factory);

      GC.KeepAlive(this);
      return pModel;
    }

    /// <summary>
    /// An explicit dispose frees the managed helpers and then the native side. The finalizer path
    /// frees only the native side, because other managed objects may already be gone by then. In
    /// both cases the base class runs in finally, so a failed release does not skip it.
    /// </summary>
    protected override void Dispose(bool disposing)
    {
      if (disposing)
      {
        try
        {
          DisposeManaged();
        }
        finally
        {
          base.Dispose(true);
        }
      }
      else
      {
        try
        {
          ReleaseUnmanaged();
        }
        finally
        {
          base.Dispose(false);
        }
      }
    }

    #endregion

  }
}
