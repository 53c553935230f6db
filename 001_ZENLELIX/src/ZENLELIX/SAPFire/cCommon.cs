/*
 * Wraps native model objects in a managed class tree and schedules analysis runs. The wrapper
 * classes (layers, tagged objects, properties, hinges, material records and a list) each expose a
 * typed view of one native pointer through the virtual getWrappedObject, and pass disposal up to
 * cObject after their own managed cleanup. cScheduler splits an analysis into numbered jobs, each
 * with its own subfolder, runs them through cRun, then reads each completed job's model back and
 * merges its log into the main model in tag order. A named-pipe callback host, named by a fresh
 * GUID, is started before the jobs and stopped in the finally block and on disposal. Defining
 * DEBUG keeps this file's Debug.Print calls, which are conditional on that symbol.
 */
#define DEBUG
using System;
using System.Runtime.InteropServices;
using System.Diagnostics;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Threading;
using System.Threading.Tasks;

#pragma warning disable CA1720 // Identifier contains type name

namespace ZENLELIX.SAPFire
{
 /// <summary>
 /// Abstract base for native layer wrappers; it keeps no pointer field of its own, so getCastObject
 /// casts whatever the concrete subclass returns from the virtual getWrappedObject.
 /// </summary>
 public abstract class cLayer : cObject
 {
  internal unsafe cLayer( global::CaltaZa.Layer* pNative ) : base((global::CaltaZa.Object*)pNative ) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.Layer* getCastObject() { return ((global::CaltaZa.Layer*)getWrappedObject()); }
  /// <summary>
  /// Managed cleanup is skipped when disposing is false, the finalizer case, where other managed
  /// objects may already be finalized. The try/finally makes base.Dispose(true) run even if
  /// ReleaseManagedResources throws.
  /// </summary>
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
 /// <summary>
 /// Adds an integer Tag, settable only inside this assembly, to the cObject base; the native
 /// pointer is handed on to cObject cast to CaltaZa.Object*.
 /// </summary>
 public abstract class cTaggedObject : cObject
 {
  internal unsafe cTaggedObject( global::ValueRecord88* pNative) : base((global::CaltaZa.Object*)pNative) { }
  public int Tag { get; internal set; }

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
 /// <summary>
 /// Properties are tagged objects, so they carry Tag; the constructor casts its pointer to
 /// ValueRecord88* to fit the cTaggedObject constructor.
 /// </summary>
 public abstract class cProperty : cTaggedObject
 {
  internal unsafe cProperty( global::CaltaZa.Property* pNative) : base((global::ValueRecord88*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.Property* getCastObject() { return ((global::CaltaZa.Property*)getWrappedObject()); }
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
 /// <summary>
 /// Concrete leaf: unlike the abstract bases it stores the typed pointer itself and overrides
 /// getWrappedObject and setWrappedObject, so the casts in cProperty and above read this field.
 /// </summary>
 public class cPropMaterial : cProperty
 {
  /// <summary>
  /// Written only through setWrappedObject; getCastObject returns it without a cast.
  /// </summary>
  private unsafe global::CaltaZa.PropMaterial* mWrappedObject;

  internal unsafe cPropMaterial( global::CaltaZa.PropMaterial* pNative) : base((global::CaltaZa.Property*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.PropMaterial* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.PropMaterial*)pWrappedObject); }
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
  /// <summary>
  /// Six components numbered 0 to 5: the three normal directions come first, then the three shear
  /// pairs.
  /// </summary>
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
 /// <summary>
 /// NotionalSize is read-only; it returns the mNotionalSize reference itself rather than a copy.
 /// </summary>
 public abstract class cPropShell : cProperty
 {
  private cNotionalSize mNotionalSize;

  internal unsafe cPropShell( global::CaltaZa.PropShell* pNative) : base((global::CaltaZa.Property*)pNative) { }
  public cNotionalSize NotionalSize { get { return this.mNotionalSize; } }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.PropShell* getCastObject() { return ((global::CaltaZa.PropShell*)getWrappedObject()); }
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
 /// <summary>
 /// Sits between cLayer and shell-specific layers such as cLayerShellHinge; it adds only the typed
 /// cast and the enums.
 /// </summary>
 public abstract class cLayerShell : cLayer
 {
  internal unsafe cLayerShell( global::CaltaZa.LayerShell* pNative) : base((global::CaltaZa.Layer*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.LayerShell* getCastObject() { return ((global::CaltaZa.LayerShell*)getWrappedObject()); }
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
  /// <summary>
  /// Values start at 1, so default(eTypeIntegThick), which is 0, is not a named member; the same
  /// holds for eTypeStress.
  /// </summary>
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
 /// <summary>
 /// Concrete leaf over a NativeBlock200 pointer, passed up as CaltaZa.LayerShell*.
 /// </summary>
 public class cLayerShellHinge : cLayerShell
 {
  private unsafe global::NativeBlock200* mWrappedObject;

  internal unsafe cLayerShellHinge( global::NativeBlock200* pNative) : base((global::CaltaZa.LayerShell*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::NativeBlock200* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::NativeBlock200*)pWrappedObject); }
  /// <summary>
  /// With no managed resources of its own, the disposing branch's try block is empty and only the
  /// base cleanup runs.
  /// </summary>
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
 /// <summary>
 /// Managed list of wrapper objects with a single forward cursor; items are added from inside the
 /// assembly and read back with Reset then GetNext.
 /// </summary>
 public class cList : cWrapper
 {
  private unsafe global::CaltaZa.List* mWrappedObject;
  /// <summary>
  /// Holds the wrappers in insertion order; nothing here removes items, so the list only grows.
  /// </summary>
  private System.Collections.Generic.List<cObject> mItems = new System.Collections.Generic.List<cObject>();
  /// <summary>
  /// Index of the next item GetNext returns; it starts at 0 and is shared by every reader of this
  /// instance.
  /// </summary>
  private int mNext;

  internal unsafe cList( global::CaltaZa.List* pNative) : base(pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.List* getCastObject() { return mWrappedObject; }
  internal void Add( cObject pObject) { mItems.Add(pObject); }
  public void Reset() { mNext = 0; }
  /// <summary>
  /// Returns the item at the cursor and advances it, or null once the cursor reaches Count: with
  /// two items, the first call gives the first, the second gives the second, and every later call
  /// gives null until Reset. A null item stored by Add looks the same as the end.
  /// </summary>
  public cObject GetNext() { return mNext < mItems.Count ? mItems[mNext++] : null; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.List*)pWrappedObject); }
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
 /// <summary>
 /// Abstract hinge wrapper derived straight from cObject, not from cTaggedObject, so hinges carry
 /// no Tag.
 /// </summary>
 public abstract class cHinge : cObject
 {
  internal unsafe cHinge( global::CaltaZa.Hinge* pNative) : base((global::CaltaZa.Object*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.Hinge* getCastObject() { return ((global::CaltaZa.Hinge*)getWrappedObject()); }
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
/// <summary>
/// Declared outside the namespace and with only a protected constructor, so it can only be created
/// through a subclass.
/// </summary>
internal class HandleBase
{
 protected HandleBase(){ }
}
namespace ZENLELIX.SAPFire
{
 /// <summary>
 /// Concrete fiber hinge; keeps its own typed pointer like the other leaf wrappers.
 /// </summary>
 public class cHingeFiber : cHinge
 {
  private unsafe global::CaltaZa.HingeFiber* mWrappedObject;

  internal unsafe cHingeFiber( global::CaltaZa.HingeFiber* pNative) : base((global::CaltaZa.Hinge*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.HingeFiber* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.HingeFiber*)pWrappedObject); }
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
  /// <summary>
  /// SaveAll is 0, so the default value of this enum means SaveAll.
  /// </summary>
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
  private unsafe global::CaltaZa.HingeFacet* mWrappedObject;

  internal unsafe cHingeFacet( global::CaltaZa.HingeFacet* pNative) : base((global::CaltaZa.Hinge*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.HingeFacet* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.HingeFacet*)pWrappedObject); }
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
 /// <summary>
 /// Same leaf pattern as cHingeFacet, over a CaltaZa.HingePf3DPMM pointer.
 /// </summary>
 public class cHingePf3DPMM : cHinge
 {
  private unsafe global::CaltaZa.HingePf3DPMM* mWrappedObject;

  internal unsafe cHingePf3DPMM( global::CaltaZa.HingePf3DPMM* pNative) : base((global::CaltaZa.Hinge*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.HingePf3DPMM* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.HingePf3DPMM*)pWrappedObject); }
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
 /// <summary>
 /// Abstract link property; its enums are nested here so every concrete link wrapper shares them.
 /// </summary>
 public abstract class cPropLink : cProperty
 {

  internal unsafe cPropLink( global::CaltaZa.PropLink* pNative) : base((global::CaltaZa.Property*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.PropLink* getCastObject() { return ((global::CaltaZa.PropLink*)getWrappedObject()); }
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
  /// <summary>
  /// Numbered 1 to 5, so 0 is not a named value; a field of this type left at its default holds an
  /// unnamed value.
  /// </summary>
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
  /// <summary>
  /// Typed pointer for this leaf; the constructor passes the same address up as CaltaZa.PropLink*.
  /// </summary>
  private unsafe global::CaltaZa.PropLinkDamperSumitomo* mWrappedObject;

  internal unsafe cPropLinkDamperSumitomo( global::CaltaZa.PropLinkDamperSumitomo* pNative) : base((global::CaltaZa.PropLink*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.PropLinkDamperSumitomo* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.PropLinkDamperSumitomo*)pWrappedObject); }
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
 /// <summary>
 /// Abstract record wrapper; the NativeRecord88 pointer is passed up to cRecPropMaterial as
 /// NativeRecord32*, and getCastObject casts back from the virtual getWrappedObject.
 /// </summary>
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
  /// <summary>
  /// Has a single member, Auto, equal to 0, which is also the default value.
  /// </summary>
  public enum eTypeDirichlet
  {
   Auto = 0,
  }
 }
 
}
namespace ZENLELIX.SAPFire
{
 /// <summary>
 /// Concrete leaf over a NativeRecord144 pointer, passed up as NativeRecord88*.
 /// </summary>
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
  /// <summary>
  /// Values start at 1; 0 is not a member.
  /// </summary>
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
 /// <summary>
 /// Concrete leaf whose constructor passes its pointer to cRecPropMatNonlin as NativeRecord40*.
 /// </summary>
 public class cRecPropMatNonlinCDP : cRecPropMatNonlin
 {
  private unsafe global::CaltaZa.RecPropMatNonlinCDP* mWrappedObject;

  internal unsafe cRecPropMatNonlinCDP( global::CaltaZa.RecPropMatNonlinCDP* pNative) : base((global::NativeRecord40*)pNative) { }

  private void ReleaseManagedResources() {}
  protected unsafe global::CaltaZa.RecPropMatNonlinCDP* getCastObject() { return mWrappedObject; }
  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = ((global::CaltaZa.RecPropMatNonlinCDP*)pWrappedObject); }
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
 /// <summary>
 /// Base for analysis schedulers: subclasses implement Run and Type, while this class holds the run
 /// settings, hosts the callback pipe and provides RunJobs to run numbered jobs and merge their
 /// logs.
 /// </summary>
 public abstract class cScheduler : IDisposable
 {
  bool mSaveAfterRun;
  bool mCanLogRunTime;
  eTypeProcess mTypeProcess;
  eTypeThread mTypeThread;
  eTypeMode mTypeMode;
  /// <summary>
  /// Non-null only between a successful StartCallbackService and the next StopCallbackService.
  /// </summary>
  ServiceWire.NamedPipes.NpHost mCallbackHost;
  /// <summary>
  /// GUID string naming the current pipe; it is kept after the host is stopped and appears in later
  /// error messages.
  /// </summary>
  string mCallbackId;
  /// <summary>
  /// Largest tag that two base-36 digits can name: 35 * 36 + 35 = 1295, which composes to "ZZ".
  /// </summary>
  protected static int mTagRunMax = 1295;

  internal abstract void Run( cAnalysisModel pAnalysisModel);
  protected abstract string Type { get; }

  /// <summary>
  /// InitializeFrom is virtual, so an override runs here before the derived constructor's body.
  /// </summary>
  internal cScheduler( cScheduler copier)
  {
   InitializeFrom(copier);
  }
  
  /// <summary>
  /// Defaults: save after the run, log run time, Auto for the three modes and no callback host.
  /// </summary>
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

  /// <summary>
  /// Copies the five settings but not the callback host or id; any host this instance holds is
  /// stopped instead, so a copy never shares a pipe with its source.
  /// </summary>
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
  /// <summary>
  /// Opens a named-pipe client to a callback host whose pipe name is sClientId, such as an id
  /// returned by StartCallbackService, and returns its proxy. The endpoint gets a timeout of 10000;
  /// any failure is printed in debug builds and rethrown wrapped in cException.
  /// </summary>
  public ICallbackService ConnectToServer( string sClientId)
  {
   ICallbackService pService = null;
   try
   {
    String sUniqueUri = sClientId;
    ServiceWire.ISerializer pSerializer;
    const int KCallbackServiceTimeout = 10000; 
    {
     pSerializer = new ServiceWire.DefaultSerializer(); 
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
  /// <summary>
  /// Appends a copy of every source log item to the target in list order, adding 1 to each copy's
  /// SerialRun, so a source item with SerialRun 2 arrives as 3. The source list's shared cursor is
  /// reset first and left at the end.
  /// </summary>
  protected static void MergeMessageLog( cAnalysisModel pAnalysisModelSource, cAnalysisModel pAnalysisModelTarget)
  {
   if (pAnalysisModelSource.NumLogItem > 0)
   {
    cList pList = pAnalysisModelSource.ListLogItem;
    cObject pObject;
    pList.Reset();
    pObject = pList.GetNext();
    // GetNext returns null at the end, so an empty list skips the loop; the do-while then runs
    // until the next null.
    if (pObject != null)
    {
     do
     {
      cLogItem pItemTarget;
      cLogItem pItemSource;
      pItemSource = pObject as cLogItem;
      pItemTarget = pAnalysisModelTarget.AddLogItem();
      pItemTarget.CopyFrom( pItemSource);
      pItemTarget.SerialRun = pItemTarget.SerialRun + 1;
      pObject = pList.GetNext();
     }
     while (pObject != null);
    }
   }
  }
  /// <summary>
  /// Builds an error text from exceptionMessage; for the ParallelOnly solver it adds a solver
  /// phrase and a closing paragraph advising a check of the structure. With another solver and
  /// message "X" the result is "A fatal analysis error has occurred: X" followed by a line saying
  /// results might have been lost.
  /// </summary>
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
  /// <summary>
  /// Replaces any running host with a new one whose pipe name is a fresh GUID, registers
  /// pCallbackService on it, opens it and returns the GUID, which RunJobs hands to every job as its
  /// client id.
  /// </summary>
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
    sUniqueUri = sUniqueName;
    pSerializer = new ServiceWire.DefaultSerializer(); 
    pCallbackHost = new ServiceWire.NamedPipes.NpHost( sUniqueUri, null, null, pSerializer);
    // The host is stored before Open, so if Open throws, a later StopCallbackService still closes
    // and disposes it.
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
  /// <summary>
  /// Closes, disposes and forgets the current host; with no host it does nothing, so of repeated
  /// calls, as made by Dispose, InitializeFrom and RunJobs, only the first acts.
  /// </summary>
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
  /// <summary>
  /// Turns a run tag into two base-36 characters, the quotient by 36 then the remainder: 1 gives
  /// "01", 37 gives "11", 1295 gives "ZZ". Tags below 1 or above mTagRunMax throw cException.
  /// </summary>
  internal static string tagRunNameCompose( int iTagRun)
  {
   const string sDigits = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ";
   if (iTagRun < 1 || iTagRun > mTagRunMax)
    throw new cException(cException.eExceptionType.GENERIC, "Run tag " + iTagRun + " is outside 1 to " + mTagRunMax + ".");
   return sDigits[iTagRun / 36].ToString() + sDigits[iTagRun % 36];
  }
  /// <summary>
  /// Collects the 1-based numbers of the job's cases that are set to run, in ascending order; with
  /// 3 cases of which 1 and 3 are set, the result is [1, 3].
  /// </summary>
  internal static List<int> caseListToRun( cAnalysisModel pAnalysisModel)
  {
   List<int> listCase = new List<int>();
   int nCase = 0;
   pAnalysisModel.Job.CaseGetNumber(ref nCase);
   for (int jcase = 1; jcase <= nCase; jcase++)
   {
    if (pAnalysisModel.Job.CaseIsSetToRun(ref jcase))
     listCase.Add(jcase);
   }
   return listCase;
  }
  /// <summary>
  /// Queues one job per entry of listJob, each with tag i + 1, its case list and a subfolder named
  /// by tagRunNameCompose beside the model file, runs the queue with at most nCore workers, then
  /// merges the logs of the jobs that completed and sets NumTagRun and ExitCode on the model. In
  /// the finally block progress is ended and the callback host stopped.
  /// </summary>
  protected unsafe void RunJobs( cAnalysisModel pAnalysisModel, List<List<int>> listJob, List<int> listSequential, int nCore)
  {
   ProgressReporter pCallback = pAnalysisModel.Callback;
   string sFile = Path.GetFileName(pAnalysisModel.FileName);
   string sFolder = Path.GetDirectoryName(Path.GetFullPath(pAnalysisModel.FileName));
   // The analysis executable is looked up beside the assembly that defines cScheduler, not in the
   // current directory.
   string sExe = Path.Combine(Path.GetDirectoryName(typeof(cScheduler).Assembly.Location), "ZenlelixAnalysis");
   // Shared completion counter: each job gets its address, so all jobs update the same int, which
   // lives only while this method runs.
   int nTagRunCompleted = 0;
   // Passed to every job; after the run, its contents decide which job folders are merged.
   Stack<cCore> stackCore = new Stack<cCore>();
   CancellationTokenSource cts = new CancellationTokenSource();
   cRun pRun = new cRun();
   pRun.queueJob = new BlockingCollection<cJobArgs>();
   // Math.Max keeps the parallelism at least 1, so an nCore of 0 or below still runs one job at a
   // time; cts is shared with every job and its token is the run's cancellation token.
   pRun.parallelOptions = new ParallelOptions { MaxDegreeOfParallelism = Math.Max(1, nCore), CancellationToken = cts.Token };
   try
   {
    // Without an owned callback service no host is started and jobs get an empty client id.
    string sClientId = pCallback.OwnedCallbackService == null ? string.Empty : StartCallbackService(pCallback.OwnedCallbackService);
    pCallback.BeginAdvise();
    // The progress maximum is the number of jobs, one step per job.
    pCallback.UpdateMax(listJob.Count);
    for (int i = 0; i < listJob.Count; i++)
    {
     // Job i = 0 gets tag 1 and folder "01", where its copy of the model file is named by
     // modelFileName.
     string sPath = Path.Combine(sFolder, tagRunNameCompose(i + 1));
     pRun.queueJob.Add(new cJobArgs { pCore = new cCore { iTagRun = i + 1, clientId = sClientId }, nCore = nCore, nTagRun = listJob.Count, nTagRunCompleted = &nTagRunCompleted,
      listCase = listJob[i], modelFileNameRoot = pAnalysisModel.FileName, file = sFile, path = sPath, exeFileName = sExe, pAnalysisModel = pAnalysisModel,
      listSequential = listSequential, queueJob = pRun.queueJob, stackCore = stackCore, cts = cts, modelFileName = Path.Combine(sPath, sFile) });
    }
    // A BlockingCollection consumer waits on an empty queue until CompleteAdding, so with no jobs
    // the queue is closed before running.
    if (listJob.Count == 0)
     pRun.queueJob.CompleteAdding();
    pRun.Run(null);

    // Merge the jobs that completed, in run order.
    List<cCore> listCore = new List<cCore>(stackCore);
    // A stack holding tags pushed as 2, 1, 3 enumerates 3, 1, 2; sorting gives 1, 2, 3 so logs
    // merge in run order.
    listCore.Sort((a, b) => a.iTagRun.CompareTo(b.iTagRun));
    foreach (cCore pCore in listCore)
    {
     // A temporary model reads the job's saved file from its tag folder; deleting it in finally
     // frees it even when ReadSelf or the merge throws.
     cAnalysisModel pJobModel = cServer.CreateAnalysisModel();
     try
     {
      pJobModel.FileName = Path.Combine(sFolder, tagRunNameCompose(pCore.iTagRun), sFile);
      pJobModel.ReadSelf();
      cSchedulerParallel.MergeJobLogs(pJobModel, pAnalysisModel, pCore.iTagRun);
     }
     finally
     {
      cServer.DeleteAnalysisModel(pJobModel);
     }
    }
    pAnalysisModel.NumTagRun = listJob.Count;
    pAnalysisModel.ExitCode = pRun.errorCode;
    // A nonzero error code from the run is also logged as an error item and sent to the callback.
    if (pRun.errorCode != 0)
     reportError(pAnalysisModel, pRun.errorMsg);
   }
   catch (AccessViolationException e)
   {
    // An access violation forces ExitCode -1 so the finally block reports the analysis as not
    // complete.
    pAnalysisModel.ExitCode = -1;
    reportError(pAnalysisModel, GetAccessViolationExceptionText(pAnalysisModel, e.Message));
   }
   finally
   {
    // Runs on success and failure alike: ExitCode 0 gives "Analysis complete.", anything else
    // "Analysis not complete.", then the callback host is stopped.
    pCallback.EndAdvise(pAnalysisModel.ExitCode, pAnalysisModel.ExitCode == 0 ? "Analysis complete." : "Analysis not complete.", 0);
    pCallback.FinalizeAdviseWith(pAnalysisModel.ExitCode);
    StopCallbackService();
   }
   GC.KeepAlive(this);
  }
  /// <summary>
  /// Adds an Error log item with load case "N/A", the operation name and the current Unix time in
  /// seconds cast to int, then passes the same message to the model's callback.
  /// </summary>
  private static void reportError( cAnalysisModel pAnalysisModel, string sMessage)
  {
   cLogItem pLogItem = pAnalysisModel.AddLogItem();
   pLogItem.Type = cLogItem.eType.Error;
   pLogItem.LoadCase = "N/A";
   pLogItem.Message = sMessage;
   pLogItem.Operation = "RUNNING ANALYSIS";
   pLogItem.TagDateTime = (int)DateTimeOffset.Now.ToUnixTimeSeconds();
   pAnalysisModel.Callback.HandleError(sMessage, 0);
  }
  /// <summary>
  /// Both the disposing and the finalizer branches stop the callback host, so the pipe is closed
  /// whichever path disposes the scheduler.
  /// </summary>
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
  /// <summary>
  /// Disposes, then suppresses finalization since the host is already stopped.
  /// </summary>
  public void Dispose()
  {
   Dispose(true);
   GC.SuppressFinalize(this);
   GC.KeepAlive(this);
  }
  /// <summary>
  /// All three nested enums use 0 for Auto, the value the parameterless constructor picks.
  /// </summary>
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
