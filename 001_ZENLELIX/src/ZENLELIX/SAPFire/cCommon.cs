#define DEBUG
using System;
using System.Runtime.InteropServices;
using System.Diagnostics;

#pragma warning disable CA1720 // Identifier contains type name

namespace ZENLELIX.SAPFire
{
 public abstract class cLayer : cObject
 {
  internal unsafe cLayer( global::gp* pNative ) : base((global::NativeObject*)pNative ) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gp* getCastObject() { return ((global::gp*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cTaggedObject : cObject
 {
  internal unsafe cTaggedObject( global::ValueRecord88* pNative) : base((global::NativeObject*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::ValueRecord88* getCastObject() { return ((global::ValueRecord88*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cProperty : cTaggedObject
 {
  internal unsafe cProperty( global::NativeProperty* pNative) : base((global::ValueRecord88*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::NativeProperty* getCastObject() { return ((global::NativeProperty*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public class cPropMaterial : cProperty
 {
  private unsafe global::gr* mWrappedObject;

  internal unsafe cPropMaterial( global::gr* pNative) : base((global::NativeProperty*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gr* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::gr*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eDirStrain
  {
   Stress11 = 0,
   Stress22 = 1,
   Stress33 = 2,
   Stress12 = 3,
   Stress13 = 4,
   Stress23 = 5,
  }
  public enum eTypeCurveAlpha
  {
   Tangent = 0,
   Secant = 1,
  }
  public enum eTypeStrain
  {
   Linear = 0,
   Nonlinear = 1,
   Off = 2,
  }
  public enum eTypeSymmetry
  {
   Isotropic = 0,
   Orthotropic = 1,
   Anisotropic = 2,
   Uniaxial = 3,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cPropShell : cProperty
 {
  private cNotionalSize mNotionalSize;

  internal unsafe cPropShell( global::gs* pNative) : base((global::NativeProperty*)pNative) { }
  public cNotionalSize NotionalSize { get { return this.mNotionalSize; } }

  private void ReleaseManagedResources() {}
  protected unsafe global::gs* getCastObject() { return ((global::gs*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eTypeBehavior
  {
   Shell = 0,
   Membrane = 1,
   Plate = 2,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cLayerShell : cLayer
 {
  internal unsafe cLayerShell( global::gt* pNative) : base((global::gp*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gt* getCastObject() { return ((global::gt*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eTypeIntegThick
  {
   User = 1,
   Gauss = 2,
  }
  public enum eTypeStress
  {
   Plane = 1,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public class cLayerShellHinge : cLayerShell
 {
  private unsafe global::NativeBlock200* mWrappedObject;

  internal unsafe cLayerShellHinge( global::NativeBlock200* pNative) : base((global::gt*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::NativeBlock200* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::NativeBlock200*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     {
     }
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
  public enum eTypeHingeLoc
  {
   Auto = 0,
   NaturalCoord = 1,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public class cList : cWrapper
 {
  private unsafe global::gw* mWrappedObject;

  internal unsafe cList( global::gw* pNative) : base(pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gw* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::gw*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cHinge : cObject
 {
  internal unsafe cHinge( global::gm* pNative) : base((global::NativeObject*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gm* getCastObject() { return ((global::gm*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
internal class HandleBase
{
 protected HandleBase(){ }
}
namespace ZENLELIX.SAPFire
{
 public class cHingeFiber : cHinge
 {
  private unsafe global::@in* mWrappedObject;

  internal unsafe cHingeFiber( global::@in* pNative) : base((global::gm*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::@in* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::@in*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eTypeFiberResultsSave
  {
   SaveAll = 0,
   SaveNone = 1,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public class cHingeFacet : cHinge
 {
  private unsafe global::im* mWrappedObject;

  internal unsafe cHingeFacet( global::im* pNative) : base((global::gm*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::im* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::im*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public class cHingePf3DPMM : cHinge
 {
  private unsafe global::gn* mWrappedObject;

  internal unsafe cHingePf3DPMM( global::gn* pNative) : base((global::gm*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::gn* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::gn*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cPropLink : cProperty
 {

  internal unsafe cPropLink( global::hi* pNative) : base((global::NativeProperty*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::hi* getCastObject() { return ((global::hi*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eTypeDampStiff
  {
   Zero = 0,
   Initial = 1,
   Tangent = 2,
   InitialAndTangent = 3,
   Effective = 4,
  }
  public enum eTypeLargeDisplOption
  {
   Legacy = 0,
   PDeltaMoment = 1,
  }
  public enum eTypeUseEffStiff
  {
   FromZeroOnly = 1,
   ForAllLinear = 2,
   ForRequested = 3,
   ScaledForRequested = 4,
   NoEffStiff = 5,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public class cPropLinkDamperSumitomo : cPropLink
 {
  private unsafe global::f* mWrappedObject;

  internal unsafe cPropLinkDamperSumitomo( global::f* pNative) : base((global::hi*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::f* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::f*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     {
     }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cRecPropMatAge : cRecPropMaterial
 {
  internal unsafe cRecPropMatAge( global::NativeRecord88* pNative) : base((global::NativeRecord32*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::NativeRecord88* getCastObject() { return ((global::NativeRecord88*)getWrappedObject()); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     { this.ReleaseManagedResources(); }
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
  public enum eTypeDirichlet
  {
   Auto = 0,
  }
 }
 
}
namespace ZENLELIX.SAPFire
{
 public class cRecPropMatAgeAS360018 : cRecPropMatAge
 {
  private unsafe global::NativeRecord144* mWrappedObject;

  internal unsafe cRecPropMatAgeAS360018( global::NativeRecord144* pNative) : base((global::NativeRecord88*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::NativeRecord144* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::NativeRecord144*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     {
     }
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
  public enum eTypeEnv
  {
   EnvArid = 1,
   EnvInterior = 2,
   EnvTemperate = 3,
   EnvTropical = 4,
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public class cRecPropMatNonlinCDP : cRecPropMatNonlin
 {
  private unsafe global::g* mWrappedObject;

  internal unsafe cRecPropMatNonlinCDP( global::g* pNative) : base((global::NativeRecord40*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::g* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::g*)pWrappedObject); }
  protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    try
    {
     {
     }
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
namespace ZENLELIX.SAPFire
{
 public abstract class cScheduler : IDisposable
 {
  bool mSaveAfterRun;
  bool mCanLogRunTime;
  eTypeProcess mTypeProcess;
  eTypeThread mTypeThread;
  eTypeMode mTypeMode;
  ServiceWire.NamedPipes.NpHost mCallbackHost;
  string mCallbackId;
  protected static int mCore_ = 1295;

  internal abstract void Run( cAnalysisModel pAnalysisModel);
  protected abstract string Type { get; }

  internal cScheduler( cScheduler copier)
  {
   InitializeFrom(copier);
  }
  
  internal cScheduler()
  {
   mSaveAfterRun = true;
   mCanLogRunTime = true;
   mTypeProcess = eTypeProcess.Auto;
   mTypeThread = eTypeThread.Auto;
   mTypeMode = eTypeMode.Auto;
   mCallbackHost = null;
   mCallbackId = null;
  }

  internal virtual void InitializeFrom( cScheduler copier)
  {
   mSaveAfterRun = copier.mSaveAfterRun;
   mCanLogRunTime = copier.mCanLogRunTime;
   mTypeProcess = copier.mTypeProcess;
   mTypeThread = copier.mTypeThread;
   mTypeMode = copier.mTypeMode;
   {
    StopCallbackService();
   }
  }

  void ReleaseManagedResources()
  {
   StopCallbackService();
  }  
  void ReleaseUnmanagedResources()
  {
   StopCallbackService();
  }
  public eTypeProcess TypeProcess { get { return mTypeProcess; } set { mTypeProcess = value; } }
  public eTypeThread TypeThread { get { return mTypeThread; } set { mTypeThread = value; } }
  public eTypeMode TypeMode { get { return mTypeMode; } set { mTypeMode = value; } }
  public bool SaveAfterRun { get { return mSaveAfterRun; } set { mSaveAfterRun = value; } }
  public bool CanLogRunTime { get { return mCanLogRunTime; } set { mCanLogRunTime = value; } }
  public ICallbackService ConnectToServer( string sClientId)
  {
   ICallbackService pService = null;
   try
   {
    String sUniqueUri = "net.pipe://localhost/" + sClientId;
    ServiceWire.ISerializer pSerializer;
    const int KCallbackServiceTimeout = 10000; 
    {
     pSerializer = new ServiceWire.Serializers.NewtonsoftSerializer(); 
    }
    ServiceWire.NamedPipes.NpClient<ICallbackService> pProxy;
    {
     var pEndpoint = new ServiceWire.NamedPipes.NpEndPoint(sUniqueUri, KCallbackServiceTimeout);
     pProxy = new ServiceWire.NamedPipes.NpClient<ICallbackService>( pEndpoint, pSerializer );
    }
    pService = pProxy.Proxy;
   }
   catch (Exception e)
   {
    Debug.Print("[*** cScheduler::ConnectToServer()] Failed to connect to server: " + e.Message);
    throw new cException( e);
   }
   GC.KeepAlive(this);
   return pService;
  }
  protected static void MergeMessageLog( cAnalysisModel pAnalysisModelSource, cAnalysisModel pAnalysisModelTarget)
  {
   if (pAnalysisModelSource.NumLogItem > 0)
   {
    cList pList = pAnalysisModelSource.ListLogItem;
    cObject pObject;
    pList.Reset();
    pObject = pList.GetNext();
    if (pObject != null)
    {
     do
     {
      cLogItem pItem2;
      cLogItem pItem;
      pItem = pObject as cLogItem;
      pItem2 = pAnalysisModelTarget.AddLogItem();
      pItem2.a( pItem);
      {
       int iSerialRun;
       iSerialRun = pItem2.SerialRun;
       pItem2.SerialRun = (iSerialRun + 1);
      }
      pObject = pList.GetNext();
     }
     while (pObject != null);
    }
   }
  }
  protected string GetAccessViolationExceptionText( cAnalysisModel pAnalysisModel, string exceptionMessage)
  {
   string sMessage;
   string sSegment;
   string sSolverErrorText;
   var bIsMTS = pAnalysisModel.TypeSolver == cAnalysisModel.eTypeSolver.ParallelOnly;
   sMessage = "A fatal analysis error has occurred";
   sSolverErrorText = "";
   if (bIsMTS)
   {
    sSolverErrorText = " while solving equations using the Multi-threaded Solver";
   }
   sMessage = sMessage + sSolverErrorText;
   sMessage = sMessage + ": ";
   sMessage = sMessage + exceptionMessage;
   sSegment = "\nAnalysis results might have been lost!";
   sMessage = sMessage + sSegment;
   if (bIsMTS)
   {
    sSegment = "\n\nThis could indicate that the structure is unstable or ill-conditioned.\nPlease check the structure carefully, or change the solver options to use\neither the Advanced or Standard Solver.";
    sMessage = sMessage + sSegment;
   }
   GC.KeepAlive(this);
   return sMessage;
  }
  protected string StartCallbackService( ICallbackService pCallbackService)
  {
   StopCallbackService();
   try
   {
    Guid pGuid;
    String sUniqueUri;
    String sUniqueName;
    ServiceWire.NamedPipes.NpHost pCallbackHost;
    ServiceWire.ISerializer pSerializer;
    pGuid = Guid.NewGuid();
    sUniqueName = pGuid.ToString();
    mCallbackId = sUniqueName;
    sUniqueUri = "net.pipe://localhost/" + sUniqueName;
    pSerializer = new ServiceWire.Serializers.NewtonsoftSerializer(); 
    pCallbackHost = new ServiceWire.NamedPipes.NpHost( sUniqueUri, null, null, pSerializer);
    mCallbackHost = pCallbackHost;
    pCallbackHost.AddService<ICallbackService>(pCallbackService);
    mCallbackHost.Open();
   }
   catch (Exception e)
   {
    Debug.Print("[*** cScheduler::StartCallbackService()] [" + mCallbackId + "] Error: " + e.Message);
    throw new cException(e);
   }
   GC.KeepAlive(this);
   return mCallbackId;
  }
  protected void StopCallbackService()
  {
   try
   {
    {
     ServiceWire.NamedPipes.NpHost pCallbackHost;
     pCallbackHost = mCallbackHost;
     if (pCallbackHost != null)
     {
      pCallbackHost.Close();
      {
       ServiceWire.NamedPipes.NpHost pHost = mCallbackHost;
       pHost?.Dispose();
      }
      mCallbackHost = null;
     }
    }
   }
   catch (Exception e)
   {
    Debug.Print("[*** cScheduler::StopCallbackService()] [" + mCallbackId + "] Error: " + e.Message);
    throw new cException(e);
   }
   GC.KeepAlive(this);
  }
  protected virtual void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
  {
   if (disposing)
   {
    {
     StopCallbackService();
    }
   }
   else
   {
    {
     StopCallbackService();
    }
   }
  }
  public void Dispose()
  {
   Dispose(true);
   GC.SuppressFinalize(this);
   GC.KeepAlive(this);
  }
  public enum eTypeMode
  {
   Auto = 0,
   x32bit = 1,
   x64bit = 2,
  }
  public enum eTypeProcess
  {
   Auto = 0,
   GUI = 1,
   Analysis = 2,
  }
  public enum eTypeThread
  {
   Auto = 0,
   GUI = 1,
   Analysis = 2,
  }
 }
}
