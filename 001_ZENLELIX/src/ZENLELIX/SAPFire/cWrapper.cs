/*
 * Gives the native wrappers a single dispose path. The constructor stores the native pointer
 * through the overridable setter, and derived classes release their resources in Dispose(bool).
 */
using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
 public abstract class cWrapper : IDisposable
 {
  /// <summary>
  /// The virtual setter runs before any derived constructor body, so a derived class must keep the
  /// pointer in its setWrappedObject override and not in its own constructor.
  /// </summary>
  internal unsafe cWrapper( void* pNative) { setWrappedObject(pNative); }

  protected abstract unsafe void* getWrappedObject();
  protected abstract unsafe void setWrappedObject(void* pWrappedObject);
  protected virtual void ReleaseUnmanaged() {}
  protected virtual void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing) {}
  public void Dispose()
  {
   Dispose(true);
   // Suppressing finalization stops the finalizer from calling Dispose(false) once Dispose(true)
   // has run; KeepAlive keeps the object reachable until that point.
   GC.SuppressFinalize(this);
   GC.KeepAlive(this);
  }
  ~cWrapper()
  {
   Dispose(false);
  }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cObject : cWrapper
 {
  private unsafe void* mWrappedObject;

  internal unsafe cObject( global::CaltaZa.Object* pNative) : base(pNative) { }

  protected override unsafe void* getWrappedObject() { return mWrappedObject; }
  protected override unsafe void setWrappedObject(void* pWrappedObject) { mWrappedObject = pWrappedObject; }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cElemload : cObject
 {
  internal unsafe cElemload( global::NativeLongBlock32* pNative) : base((global::CaltaZa.Object*)pNative) { }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cRecPropMaterial : cObject
 {
  internal unsafe cRecPropMaterial( global::NativeRecord32* pNative) : base((global::CaltaZa.Object*)pNative) { }
 }
}
namespace ZENLELIX.SAPFire
{
 public abstract class cRecPropMatNonlin : cRecPropMaterial
 {
  internal unsafe cRecPropMatNonlin( global::NativeRecord40* pNative) : base((global::NativeRecord32*)pNative) { }
 }
}
