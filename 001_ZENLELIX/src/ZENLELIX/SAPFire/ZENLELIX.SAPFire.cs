/*
 * Wraps native structures from the CaltaZa namespace, plus the NativeBlock56 type, in managed
 * classes. Each class holds one typed unmanaged pointer and exposes integer-coded enums for the
 * components, faces, directions or options of its structure. Every concrete wrapper follows the
 * same path: its internal constructor receives a typed native pointer and passes it to the base
 * constructor, cast to the base's native pointer type. After that, the pointer lives in a private
 * field that only setWrappedObject writes and only getWrappedObject and getCastObject read. The
 * abstract layers cIntegPoint, cLoadApplication and cLocalAxes declare no pointer field, so they
 * get a typed pointer by calling the virtual getWrappedObject and depend on a derived override to
 * supply it. Disposal runs from the most derived class upward: each level calls its
 * ReleaseResources, which holds no statements in any of these classes, and then passes the same
 * flag to its base.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ZENLELIX.SAPFire
{
/// <summary>
/// Wraps an ElemloadRotate pointer as a cElemload. Its only state is that pointer, and its enum
/// names a single component.
/// </summary>
public class cElemloadRotate : cElemload
{


/// <summary>
/// Scalar gets the implicit value 0, so default(eComponent) is Scalar and any other integer cast to
/// this enum is an unnamed value.
/// </summary>
public enum eComponent : int
{
    Scalar,
}



/// <summary>
/// The typed pointer is widened to NativeLongBlock32* for the cElemload constructor. This body
/// never assigns wrappedObject itself, so the typed field is filled only when setWrappedObject is
/// invoked.
/// </summary>
internal unsafe cElemloadRotate(global::CaltaZa.ElemloadRotate* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


/// <summary>
/// The body holds no statements, so disposing frees nothing at this level itself.
/// </summary>
private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// This hides the base getCastObject with new rather than overriding it. The ElemloadRotate* result
/// is returned only when the call is made through a cElemloadRotate reference; a call through a
/// base-typed reference runs the base version instead.
/// </summary>
protected unsafe new global::CaltaZa.ElemloadRotate* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

/// <summary>
/// Returns the stored pointer as void*, the untyped form the base class deals in. It is null until
/// setWrappedObject has stored a value, because that is the default of an unmanaged pointer field.
/// </summary>
protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// The cast to ElemloadRotate* performs no type check, so whatever address the caller passes is
/// stored and later handed out as that type.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadRotate*)(pWrappedObject));
    }
}

/// <summary>
/// On the disposing path, ReleaseResources runs inside try so that base.Dispose(true) in finally
/// still runs if it throws. With false, the local release is skipped and only base.Dispose(false)
/// runs. MarshalAs U1 marshals the flag as a single byte when the method is reached through
/// interop.
/// </summary>
protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

/// <summary>
/// A raw pointer with no lifetime tracking of its own, read by getWrappedObject and getCastObject
/// and written only by setWrappedObject.
/// </summary>
private unsafe global::CaltaZa.ElemloadRotate* wrappedObject;
}

/// <summary>
/// Wraps ElemloadSpanConc with the same pointer and disposal handling as cElemloadRotate. Its
/// component codes are grouped by tens.
/// </summary>
public class cElemloadSpanConc : cElemload
{


/// <summary>
/// The tens digit selects the series, 1x for local and 2x for fixed axes, and the units digit
/// selects the component in the order F1, F2, F3, M1, M2, M3. For example, FixedMY = 25 is the
/// fifth component of the 20 series. No member is 0, so default(eComponent) has no name here.
/// </summary>
public enum eComponent : int
{
    LocalF1 = 11,
    LocalF2 = 12,
    LocalF3 = 13,
    LocalM1 = 14,
    LocalM2 = 15,
    LocalM3 = 16,
    FixedFX = 21,
    FixedFY = 22,
    FixedFZ = 23,
    FixedMX = 24,
    FixedMY = 25,
    FixedMZ = 26,
}



/// <summary>
/// Widens the pointer to NativeLongBlock32*, as every cElemload wrapper in this file does except
/// that each starts from its own native type.
/// </summary>
internal unsafe cElemloadSpanConc(global::CaltaZa.ElemloadSpanConc* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// Hidden with new, like the other concrete wrappers, so base-typed callers do not reach this typed
/// version.
/// </summary>
protected unsafe new global::CaltaZa.ElemloadSpanConc* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadSpanConc*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadSpanConc* wrappedObject;
}

/// <summary>
/// Wraps ElemloadSpanDist. Beyond the local (11–16) and fixed (21–26) codes shared with
/// cElemloadSpanConc, it adds a projected series from 31 to 36.
/// </summary>
public class cElemloadSpanDist : cElemload
{


/// <summary>
/// The values match cElemloadSpanConc.eComponent for 11–26, but the two are distinct enum types and
/// need an explicit cast through int to move between them. ProjectedMZ = 36 follows the same rule:
/// tens digit 3 for projected, units digit 6 for the third moment.
/// </summary>
public enum eComponent : int
{
    LocalF1 = 11,
    LocalF2 = 12,
    LocalF3 = 13,
    LocalM1 = 14,
    LocalM2 = 15,
    LocalM3 = 16,
    FixedFX = 21,
    FixedFY = 22,
    FixedFZ = 23,
    FixedMX = 24,
    FixedMY = 25,
    FixedMZ = 26,
    ProjectedFX = 31,
    ProjectedFY = 32,
    ProjectedFZ = 33,
    ProjectedMX = 34,
    ProjectedMY = 35,
    ProjectedMZ = 36,
}



internal unsafe cElemloadSpanDist(global::CaltaZa.ElemloadSpanDist* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadSpanDist* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// No check is made that the address really points to an ElemloadSpanDist.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadSpanDist*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadSpanDist* wrappedObject;
}

/// <summary>
/// Wraps a NativeBlock56 pointer rather than a CaltaZa type, yet hands it to cElemload as
/// NativeLongBlock32* like its siblings. Its components cover line resultants, area resultants and
/// stresses.
/// </summary>
public class cElemloadStrain : cElemload
{


/// <summary>
/// The series differ in length: 41–46 holds six line resultants, 51–58 holds eight area resultants,
/// and 61–66 holds six stresses. So StressS23 = 66, and codes 59, 60 and 47–50 are unnamed.
/// </summary>
public enum eComponent : int
{
    LineResultantP = 41,
    LineResultantV2 = 42,
    LineResultantV3 = 43,
    LineResultantT = 44,
    LineResultantM2 = 45,
    LineResultantM3 = 46,
    AreaResultantF11 = 51,
    AreaResultantF22 = 52,
    AreaResultantF12 = 53,
    AreaResultantM11 = 54,
    AreaResultantM22 = 55,
    AreaResultantM12 = 56,
    AreaResultantV13 = 57,
    AreaResultantV23 = 58,
    StressS11 = 61,
    StressS22 = 62,
    StressS33 = 63,
    StressS12 = 64,
    StressS13 = 65,
    StressS23 = 66,
}



/// <summary>
/// The cast only reinterprets the address; the NativeBlock56 data is not converted or copied here.
/// </summary>
internal unsafe cElemloadStrain(global::NativeBlock56* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::NativeBlock56* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// Stores the address as NativeBlock56*, the same type the constructor takes, so getCastObject
/// returns that type too.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::NativeBlock56*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::NativeBlock56* wrappedObject;
}

/// <summary>
/// Wraps ElemloadSurfacePress. Besides a single Scalar component, it defines eTypeFace, which uses
/// the sign of the code to tell the two sides apart from the numbered faces.
/// </summary>
public class cElemloadSurfacePress : cElemload
{


public enum eComponent : int
{
    Scalar,
}


/// <summary>
/// Bottom and Top use the negative codes -1 and -2, while Face1 to Face4 use 1 to 4. A negative
/// value therefore always means one of the two named sides, and 0 is not a member.
/// </summary>
public enum eTypeFace : int
{
    Bottom = -1,
    Top = -2,
    Face1 = 1,
    Face2 = 2,
    Face3 = 3,
    Face4 = 4,
}



/// <summary>
/// Same widening to NativeLongBlock32* as the other element-load wrappers.
/// </summary>
internal unsafe cElemloadSurfacePress(global::CaltaZa.ElemloadSurfacePress* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadSurfacePress* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadSurfacePress*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadSurfacePress* wrappedObject;
}

/// <summary>
/// Wraps ElemloadTargetForce, whose components are only the six line resultants.
/// </summary>
public class cElemloadTargetForce : cElemload
{


/// <summary>
/// Numbered 41 to 46, the same values and names as the line-resultant members of
/// cElemloadStrain.eComponent, though the two are separate enum types.
/// </summary>
public enum eComponent : int
{
    LineResultantP = 41,
    LineResultantV2 = 42,
    LineResultantV3 = 43,
    LineResultantT = 44,
    LineResultantM2 = 45,
    LineResultantM3 = 46,
}



internal unsafe cElemloadTargetForce(global::CaltaZa.ElemloadTargetForce* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadTargetForce* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// Stores the address unchecked as ElemloadTargetForce*.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadTargetForce*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadTargetForce* wrappedObject;
}

/// <summary>
/// Wraps ElemloadPressure, which has two component codes.
/// </summary>
public class cElemloadPressure : cElemload
{


/// <summary>
/// The values are not contiguous: Scalar is 0 and ScalarAbsolute is 67. Casting an integer such as
/// 1 produces an unnamed value.
/// </summary>
public enum eComponent : int
{
    Scalar = 0,
    ScalarAbsolute = 67,
}



internal unsafe cElemloadPressure(global::CaltaZa.ElemloadPressure* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadPressure* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadPressure*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadPressure* wrappedObject;
}

/// <summary>
/// Wraps ElemloadTemp, whose components are a scalar, three gradients and an absolute scalar.
/// </summary>
public class cElemloadTemp : cElemload
{


/// <summary>
/// Grad1 to Grad3 take 1 to 3 directly after Scalar = 0. ScalarAbsolute reuses 67, the same code as
/// in cElemloadPressure.eComponent.
/// </summary>
public enum eComponent : int
{
    Scalar = 0,
    Grad1 = 1,
    Grad2 = 2,
    Grad3 = 3,
    ScalarAbsolute = 67,
}



internal unsafe cElemloadTemp(global::CaltaZa.ElemloadTemp* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadTemp* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadTemp*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadTemp* wrappedObject;
}

/// <summary>
/// Wraps ElemloadUniform, whose enum holds force components only.
/// </summary>
public class cElemloadUniform : cElemload
{


/// <summary>
/// The units digits run only from 1 to 3 within the local (11), fixed (21) and projected (31)
/// series. Moment codes such as 14 or 26, which exist in cElemloadSpanDist, are unnamed here.
/// </summary>
public enum eComponent : int
{
    LocalF1 = 11,
    LocalF2 = 12,
    LocalF3 = 13,
    FixedFX = 21,
    FixedFY = 22,
    FixedFZ = 23,
    ProjectedFX = 31,
    ProjectedFY = 32,
    ProjectedFZ = 33,
}



internal unsafe cElemloadUniform(global::CaltaZa.ElemloadUniform* pNative)
 : base((global::NativeLongBlock32*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.ElemloadUniform* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.ElemloadUniform*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.ElemloadUniform* wrappedObject;
}

/// <summary>
/// Wraps EmbeddedBeam directly under cObject rather than cElemload and defines no enum.
/// </summary>
public class cEmbeddedBeam : cObject
{


/// <summary>
/// Because the base is cObject, the pointer is cast to CaltaZa.Object* instead of
/// NativeLongBlock32*.
/// </summary>
internal unsafe cEmbeddedBeam(global::CaltaZa.EmbeddedBeam* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.EmbeddedBeam* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.EmbeddedBeam*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.EmbeddedBeam* wrappedObject;
}

/// <summary>
/// Wraps FactorForce under cObject. Its components are six section actions numbered from 1.
/// </summary>
public class cFactorForce : cObject
{


/// <summary>
/// AxialP = 1 through Moment3 = 6, so default(eComponent), which is 0, is unnamed.
/// </summary>
public enum eComponent : int
{
    AxialP = 1,
    Shear2 = 2,
    Shear3 = 3,
    Torsion = 4,
    Moment2 = 5,
    Moment3 = 6,
}



internal unsafe cFactorForce(global::CaltaZa.FactorForce* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.FactorForce* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.FactorForce*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.FactorForce* wrappedObject;
}

/// <summary>
/// Wraps a Fiber pointer under cObject and adds no enum.
/// </summary>
public class cFiber : cObject
{


internal unsafe cFiber(global::CaltaZa.Fiber* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.Fiber* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// Stores the address as Fiber* without any check.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.Fiber*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.Fiber* wrappedObject;
}

/// <summary>
/// Wraps FiberStress, whose six stress components are numbered from 1.
/// </summary>
public class cFiberStress : cObject
{


/// <summary>
/// The order matches the 61–66 stress codes of cElemloadStrain without the 60 offset. For example,
/// StressS13 is 5 here and 65 there, so the two enums cannot be converted by a plain cast.
/// </summary>
public enum eComponent : int
{
    StressS11 = 1,
    StressS22 = 2,
    StressS33 = 3,
    StressS12 = 4,
    StressS13 = 5,
    StressS23 = 6,
}



internal unsafe cFiberStress(global::CaltaZa.FiberStress* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.FiberStress* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.FiberStress*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.FiberStress* wrappedObject;
}

/// <summary>
/// Wraps HingeComponent, whose enum is named eComponentForce rather than eComponent.
/// </summary>
public class cHingeComponent : cObject
{


/// <summary>
/// Holds the same six names and the values 1–6 of cFactorForce.eComponent. As separate types,
/// moving a value between them needs a cast through int.
/// </summary>
public enum eComponentForce : int
{
    AxialP = 1,
    Shear2 = 2,
    Shear3 = 3,
    Torsion = 4,
    Moment2 = 5,
    Moment3 = 6,
}



internal unsafe cHingeComponent(global::CaltaZa.HingeComponent* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.HingeComponent* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.HingeComponent*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.HingeComponent* wrappedObject;
}

/// <summary>
/// Abstract layer between cObject and point wrappers such as cIntegPoint1D. It declares no pointer
/// field and does not override getWrappedObject or setWrappedObject, so storage comes from a
/// derived class.
/// </summary>
public abstract class cIntegPoint : cObject
{


/// <summary>
/// Casts to CaltaZa.Object* for cObject; derived wrappers reach this constructor with an
/// IntegPoint* already narrowed from their own type.
/// </summary>
internal unsafe cIntegPoint(global::CaltaZa.IntegPoint* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// Virtual, unlike the new-hiding versions in the concrete classes. It casts whatever
/// getWrappedObject returns, and that call dispatches to the most derived override, so a
/// cIntegPoint1D seen as cIntegPoint still yields its own address, typed as IntegPoint*.
/// </summary>
protected unsafe virtual global::CaltaZa.IntegPoint* getCastObject()
{
  unchecked {
return ((global::CaltaZa.IntegPoint*)(getWrappedObject()));
  }
}

/// <summary>
/// Reached from a derived Dispose through base.Dispose; it forwards the same flag on to cObject.
/// </summary>
protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

}

/// <summary>
/// Concrete integration-point wrapper. It supplies the pointer storage that cIntegPoint lacks.
/// </summary>
public class cIntegPoint1D : cIntegPoint
{


/// <summary>
/// Narrows ElemloadRotate-style handling to IntegPoint*, the type the abstract cIntegPoint
/// constructor expects.
/// </summary>
internal unsafe cIntegPoint1D(global::CaltaZa.IntegPoint1D* pNative)
 : base((global::CaltaZa.IntegPoint*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// Hides the virtual getCastObject of cIntegPoint with new, so the IntegPoint1D* result comes back
/// only through a cIntegPoint1D reference. Through a cIntegPoint reference, the same address is
/// returned typed as IntegPoint*.
/// </summary>
protected unsafe new global::CaltaZa.IntegPoint1D* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.IntegPoint1D*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.IntegPoint1D* wrappedObject;
}

/// <summary>
/// Wraps a LaneLoad pointer under cObject; it holds the pointer and nothing else.
/// </summary>
public class cLaneLoad : cObject
{


internal unsafe cLaneLoad(global::CaltaZa.LaneLoad* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LaneLoad* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LaneLoad*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LaneLoad* wrappedObject;
}

/// <summary>
/// Wraps a LaneStation pointer under cObject, with no enum of its own.
/// </summary>
public class cLaneStation : cObject
{


internal unsafe cLaneStation(global::CaltaZa.LaneStation* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LaneStation* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LaneStation*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LaneStation* wrappedObject;
}

/// <summary>
/// Wraps a LaneWidth pointer under cObject, with no enum of its own.
/// </summary>
public class cLaneWidth : cObject
{


internal unsafe cLaneWidth(global::CaltaZa.LaneWidth* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LaneWidth* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LaneWidth*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LaneWidth* wrappedObject;
}

/// <summary>
/// Abstract base of the cLoadApplication wrappers that follow in this file. Like cIntegPoint, it
/// keeps no pointer and relies on a derived getWrappedObject.
/// </summary>
public abstract class cLoadApplication : cObject
{


internal unsafe cLoadApplication(global::CaltaZa.LoadApplication* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// Returns the derived class's stored address, obtained through the virtual getWrappedObject,
/// retyped as LoadApplication*.
/// </summary>
protected unsafe virtual global::CaltaZa.LoadApplication* getCastObject()
{
  unchecked {
return ((global::CaltaZa.LoadApplication*)(getWrappedObject()));
  }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

}

/// <summary>
/// Wraps LoadApplicationAccel and names its acceleration components.
/// </summary>
public class cLoadApplicationAccel : cLoadApplication
{


/// <summary>
/// NotDefined = -1 lies outside the 1–9 range of the named translation, rotation and velocity
/// codes, so 0 has no name in this enum.
/// </summary>
public enum eComponent : int
{
    NotDefined = -1,
    LocalU1 = 1,
    LocalU2 = 2,
    LocalU3 = 3,
    LocalR1 = 4,
    LocalR2 = 5,
    LocalR3 = 6,
    VelocityR1 = 7,
    VelocityR2 = 8,
    VelocityR3 = 9,
}



/// <summary>
/// Narrows to LoadApplication* for the abstract cLoadApplication constructor.
/// </summary>
internal unsafe cLoadApplicationAccel(global::CaltaZa.LoadApplicationAccel* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationAccel* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationAccel*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationAccel* wrappedObject;
}

/// <summary>
/// Wraps LoadApplicationHeat, which has no component enum.
/// </summary>
public class cLoadApplicationHeat : cLoadApplication
{


internal unsafe cLoadApplicationHeat(global::CaltaZa.LoadApplicationHeat* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationHeat* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationHeat*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationHeat* wrappedObject;
}

/// <summary>
/// Wraps LoadApplicationInfluence, which has no component enum.
/// </summary>
public class cLoadApplicationInfluence : cLoadApplication
{


internal unsafe cLoadApplicationInfluence(global::CaltaZa.LoadApplicationInfluence* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationInfluence* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationInfluence*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationInfluence* wrappedObject;
}

/// <summary>
/// Wraps LoadApplicationLink and names six link force and moment components.
/// </summary>
public class cLoadApplicationLink : cLoadApplication
{


/// <summary>
/// LocalF1 to LocalM3 take 1 to 6 here, not the 11 to 16 used by the element-load span enums, so
/// values cannot be shared between them directly.
/// </summary>
public enum eComponent : int
{
    LocalF1 = 1,
    LocalF2 = 2,
    LocalF3 = 3,
    LocalM1 = 4,
    LocalM2 = 5,
    LocalM3 = 6,
}



internal unsafe cLoadApplicationLink(global::CaltaZa.LoadApplicationLink* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationLink* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationLink*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationLink* wrappedObject;
}

/// <summary>
/// Wraps LoadApplicationModal, which has no component enum.
/// </summary>
public class cLoadApplicationModal : cLoadApplication
{


internal unsafe cLoadApplicationModal(global::CaltaZa.LoadApplicationModal* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationModal* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationModal*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationModal* wrappedObject;
}

/// <summary>
/// Wraps LoadApplicationStruct, which has no component enum.
/// </summary>
public class cLoadApplicationStruct : cLoadApplication
{


internal unsafe cLoadApplicationStruct(global::CaltaZa.LoadApplicationStruct* pNative)
 : base((global::CaltaZa.LoadApplication*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LoadApplicationStruct* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LoadApplicationStruct*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LoadApplicationStruct* wrappedObject;
}

/// <summary>
/// Abstract base for the 2D and 3D local-axes wrappers. It holds no pointer of its own and defines
/// the direction and plane codes that both subclasses inherit.
/// </summary>
public abstract class cLocalAxes : cObject
{


/// <summary>
/// Each negative code is the exact negation of its positive partner; for example, Yneg = -2 against
/// Ypos = 2. Reversing a direction is therefore a sign change of the integer, and NotUsed = 0 sits
/// between the two halves.
/// </summary>
public enum eDirCoordSys : int
{
    NotUsed = 0,
    Xpos = 1,
    Ypos = 2,
    Zpos = 3,
    CRpos = 4,
    CApos = 5,
    CZpos = 6,
    SRpos = 7,
    SApos = 8,
    SBpos = 9,
    Xneg = -1,
    Yneg = -2,
    Zneg = -3,
    CRneg = -4,
    CAneg = -5,
    CZneg = -6,
    SRneg = -7,
    SAneg = -8,
    SBneg = -9,
}


/// <summary>
/// The two digits name two local axes in order, so Local12 = 12 and Local21 = 21 are distinct
/// values. NotUsed = 0 is also the default.
/// </summary>
public enum eDirPlaneLocal : int
{
    NotUsed = 0,
    Local12 = 12,
    Local13 = 13,
    Local23 = 23,
    Local21 = 21,
    Local31 = 31,
    Local32 = 32,
}



internal unsafe cLocalAxes(global::CaltaZa.LocalAxes* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

/// <summary>
/// Virtual and based on getWrappedObject, so it returns the address held by whichever subclass
/// instance it is called on, typed as LocalAxes*.
/// </summary>
protected unsafe virtual global::CaltaZa.LocalAxes* getCastObject()
{
  unchecked {
return ((global::CaltaZa.LocalAxes*)(getWrappedObject()));
  }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

}

/// <summary>
/// Wraps LocalAxes2D and adds enums for how the axes are defined and which form they take.
/// </summary>
public class cLocalAxes2D : cLocalAxes
{


/// <summary>
/// None = 0 is also the default value, so an unset field of this type reads as None.
/// </summary>
public enum eIsDefined : int
{
    None = 0,
    Both = 1,
    AngleOnly = 2,
}


/// <summary>
/// Angular = 1 and Cartesian = 2 leave 0 unnamed.
/// </summary>
public enum eType : int
{
    Angular = 1,
    Cartesian = 2,
}



internal unsafe cLocalAxes2D(global::CaltaZa.LocalAxes2D* pNative)
 : base((global::CaltaZa.LocalAxes*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LocalAxes2D* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LocalAxes2D*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.LocalAxes2D* wrappedObject;
}

/// <summary>
/// Wraps LocalAxes3D. Its getCastObject returns the field through this, with the same result as the
/// other wrappers.
/// </summary>
public class cLocalAxes3D : cLocalAxes
{


public enum eAdvanced : int
{
    None = 0,
    Advanced = 1,
    Simple = 2,
}


/// <summary>
/// Advanced = 1 is the only member. It has the same value as eAdvanced.Advanced, but the two are
/// distinct types.
/// </summary>
public enum eType : int
{
    Advanced = 1,
}



internal unsafe cLocalAxes3D(global::CaltaZa.LocalAxes3D* pNative)
 : base((global::CaltaZa.LocalAxes*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.LocalAxes3D* getCastObject()
{
  unchecked {
return this.wrappedObject;
  }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.LocalAxes3D*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private cLocalAxes2D localAxes2D;
private unsafe global::CaltaZa.LocalAxes3D* wrappedObject;
}

/// <summary>
/// Wraps PDeltaForce and names its force directions.
/// </summary>
public class cPDeltaForce : cObject
{


/// <summary>
/// Local1 = 0 while FixedX to FixedZ use 1 to 3, so default(eComponent) is Local1.
/// </summary>
public enum eComponent : int
{
    Local1 = 0,
    FixedX = 1,
    FixedY = 2,
    FixedZ = 3,
}



internal unsafe cPDeltaForce(global::CaltaZa.PDeltaForce* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.PDeltaForce* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.PDeltaForce*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.PDeltaForce* wrappedObject;
}

/// <summary>
/// Wraps RecConstraintGeneral and names its six degrees of freedom.
/// </summary>
public class cRecConstraintGeneral : cObject
{


/// <summary>
/// Codes 1–3 are displacements and 4–6 rotations along the same three directions, so subtracting 3
/// from a rotation code gives the matching displacement code; for example, Rotation2 = 5 pairs with
/// Displacement2 = 2.
/// </summary>
public enum eTypeDof : int
{
    Displacement1 = 1,
    Displacement2 = 2,
    Displacement3 = 3,
    Rotation1 = 4,
    Rotation2 = 5,
    Rotation3 = 6,
}



internal unsafe cRecConstraintGeneral(global::CaltaZa.RecConstraintGeneral* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.RecConstraintGeneral* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.RecConstraintGeneral*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private unsafe global::CaltaZa.RecConstraintGeneral* wrappedObject;
}

/// <summary>
/// Wraps RecHardening and, unlike the other wrappers here, also holds a managed cCurveMaterial
/// reference next to its native pointer.
/// </summary>
public class cRecHardening : cObject
{


/// <summary>
/// Declared before the constructor but behaves like every other typed getCastObject: it returns the
/// field and hides the base version with new.
/// </summary>
protected unsafe new global::CaltaZa.RecHardening* getCastObject()
{
  unchecked {
return this.wrappedObject;
  }
}

internal unsafe cRecHardening(global::CaltaZa.RecHardening* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.RecHardening*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

private cCurveMaterial curveMaterial;
private unsafe global::CaltaZa.RecHardening* wrappedObject;


/// <summary>
/// Read-only, with no setter. The getter makes no native call; it returns whatever reference
/// curveMaterial holds.
/// </summary>
public cCurveMaterial CurveMaterial
{
  get
  {
    unchecked {
return curveMaterial;
    }
  }
}

}

/// <summary>
/// Wraps RecPropFrameVar and names its interpolation and length options.
/// </summary>
public class cRecPropFrameVar : cObject
{


/// <summary>
/// The values start at 1, so default(eTypeInterpolation), which is 0, is unnamed.
/// </summary>
public enum eTypeInterpolation : int
{
    Linear = 1,
    Parabolic = 2,
    Cubic = 3,
}


/// <summary>
/// Also starts at 1, leaving 0 unnamed.
/// </summary>
public enum eTypeLength : int
{
    NonprismVar = 1,
    NonprismAbs = 2,
}



internal unsafe cRecPropFrameVar(global::CaltaZa.RecPropFrameVar* pNative)
 : base((global::CaltaZa.Object*)pNative)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::CaltaZa.RecPropFrameVar* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return this.wrappedObject;
    }
}

/// <summary>
/// Stores the address unchecked as RecPropFrameVar*.
/// </summary>
protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::CaltaZa.RecPropFrameVar*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
{
  if (disposing) {
      try {
            unchecked {
                this.ReleaseResources();
            }
      }
      finally {
          base.Dispose(true);
      }
   }
   else {
      base.Dispose(false);
   }
}

/// <summary>
/// The last wrapper's pointer field, read through getWrappedObject and getCastObject like the
/// others.
/// </summary>
private unsafe global::CaltaZa.RecPropFrameVar* wrappedObject;
}
}
