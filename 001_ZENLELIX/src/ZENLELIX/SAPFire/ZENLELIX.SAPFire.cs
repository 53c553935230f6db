using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ZENLELIX.SAPFire
{
public class cElemloadRotate : cElemload
{


public enum eComponent : int
{
    Scalar,
}



internal unsafe cElemloadRotate(global::h9* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::h9* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::h9*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::h9* wrappedObject;
}

public class cElemloadSpanConc : cElemload
{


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



internal unsafe cElemloadSpanConc(global::ia* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ia* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ia*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ia* wrappedObject;
}

public class cElemloadSpanDist : cElemload
{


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



internal unsafe cElemloadSpanDist(global::ib* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ib* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ib*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ib* wrappedObject;
}

public class cElemloadStrain : cElemload
{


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



internal unsafe cElemloadStrain(global::NativeBlock56* l)
 : base((global::NativeLongBlock32*)l)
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
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::NativeBlock56*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

public class cElemloadSurfacePress : cElemload
{


public enum eComponent : int
{
    Scalar,
}


public enum eTypeFace : int
{
    Bottom = -1,
    Top = -2,
    Face1 = 1,
    Face2 = 2,
    Face3 = 3,
    Face4 = 4,
}



internal unsafe cElemloadSurfacePress(global::ic* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ic* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ic*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ic* wrappedObject;
}

public class cElemloadTargetForce : cElemload
{


public enum eComponent : int
{
    LineResultantP = 41,
    LineResultantV2 = 42,
    LineResultantV3 = 43,
    LineResultantT = 44,
    LineResultantM2 = 45,
    LineResultantM3 = 46,
}



internal unsafe cElemloadTargetForce(global::id* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::id* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::id*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::id* wrappedObject;
}

public class cElemloadPressure : cElemload
{


public enum eComponent : int
{
    Scalar = 0,
    ScalarAbsolute = 67,
}



internal unsafe cElemloadPressure(global::ie* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ie* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ie*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ie* wrappedObject;
}

public class cElemloadTemp : cElemload
{


public enum eComponent : int
{
    Scalar = 0,
    Grad1 = 1,
    Grad2 = 2,
    Grad3 = 3,
    ScalarAbsolute = 67,
}



internal unsafe cElemloadTemp(global::ig* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ig* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ig*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ig* wrappedObject;
}

public class cElemloadUniform : cElemload
{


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



internal unsafe cElemloadUniform(global::ih* l)
 : base((global::NativeLongBlock32*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ih* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ih*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ih* wrappedObject;
}

public class cEmbeddedBeam : cObject
{


internal unsafe cEmbeddedBeam(global::ii* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ii* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ii*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ii* wrappedObject;
}

public class cFactorForce : cObject
{


public enum eComponent : int
{
    AxialP = 1,
    Shear2 = 2,
    Shear3 = 3,
    Torsion = 4,
    Moment2 = 5,
    Moment3 = 6,
}



internal unsafe cFactorForce(global::ij* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ij* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ij*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ij* wrappedObject;
}

public class cFiber : cObject
{


internal unsafe cFiber(global::ik* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ik* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ik*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ik* wrappedObject;
}

public class cFiberStress : cObject
{


public enum eComponent : int
{
    StressS11 = 1,
    StressS22 = 2,
    StressS33 = 3,
    StressS12 = 4,
    StressS13 = 5,
    StressS23 = 6,
}



internal unsafe cFiberStress(global::il* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::il* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::il*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::il* wrappedObject;
}

public class cHingeComponent : cObject
{


public enum eComponentForce : int
{
    AxialP = 1,
    Shear2 = 2,
    Shear3 = 3,
    Torsion = 4,
    Moment2 = 5,
    Moment3 = 6,
}



internal unsafe cHingeComponent(global::io* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::io* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::io*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::io* wrappedObject;
}

public abstract class cIntegPoint : cObject
{


internal unsafe cIntegPoint(global::ip* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe virtual global::ip* getCastObject()
{
  unchecked {
return ((global::ip*)(getWrappedObject()));
  }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

public class cIntegPoint1D : cIntegPoint
{


internal unsafe cIntegPoint1D(global::iq* l)
 : base((global::ip*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::iq* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::iq*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::iq* wrappedObject;
}

public class cLaneLoad : cObject
{


internal unsafe cLaneLoad(global::ir* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ir* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ir*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ir* wrappedObject;
}

public class cLaneStation : cObject
{


internal unsafe cLaneStation(global::@is* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::@is* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::@is*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::@is* wrappedObject;
}

public class cLaneWidth : cObject
{


internal unsafe cLaneWidth(global::it* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::it* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::it*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::it* wrappedObject;
}

public abstract class cLoadApplication : cObject
{


internal unsafe cLoadApplication(global::iu* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe virtual global::iu* getCastObject()
{
  unchecked {
return ((global::iu*)(getWrappedObject()));
  }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

public class cLoadApplicationAccel : cLoadApplication
{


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



internal unsafe cLoadApplicationAccel(global::iv* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::iv* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::iv*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::iv* wrappedObject;
}

public class cLoadApplicationHeat : cLoadApplication
{


internal unsafe cLoadApplicationHeat(global::iw* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::iw* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::iw*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::iw* wrappedObject;
}

public class cLoadApplicationInfluence : cLoadApplication
{


internal unsafe cLoadApplicationInfluence(global::ix* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::ix* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::ix*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::ix* wrappedObject;
}

public class cLoadApplicationLink : cLoadApplication
{


public enum eComponent : int
{
    LocalF1 = 1,
    LocalF2 = 2,
    LocalF3 = 3,
    LocalM1 = 4,
    LocalM2 = 5,
    LocalM3 = 6,
}



internal unsafe cLoadApplicationLink(global::iy* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::iy* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::iy*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::iy* wrappedObject;
}

public class cLoadApplicationModal : cLoadApplication
{


internal unsafe cLoadApplicationModal(global::iz* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::iz* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::iz*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::iz* wrappedObject;
}

public class cLoadApplicationStruct : cLoadApplication
{


internal unsafe cLoadApplicationStruct(global::i0* l)
 : base((global::iu*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i0* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i0*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::i0* wrappedObject;
}

public abstract class cLocalAxes : cObject
{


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



internal unsafe cLocalAxes(global::i1* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe virtual global::i1* getCastObject()
{
  unchecked {
return ((global::i1*)(getWrappedObject()));
  }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

public class cLocalAxes2D : cLocalAxes
{


public enum eIsDefined : int
{
    None = 0,
    Both = 1,
    AngleOnly = 2,
}


public enum eType : int
{
    Angular = 1,
    Cartesian = 2,
}



internal unsafe cLocalAxes2D(global::i2* l)
 : base((global::i1*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i2* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i2*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::i2* wrappedObject;
}

public class cLocalAxes3D : cLocalAxes
{


public enum eAdvanced : int
{
    None = 0,
    Advanced = 1,
    Simple = 2,
}


public enum eType : int
{
    Advanced = 1,
}



internal unsafe cLocalAxes3D(global::i3* l)
 : base((global::i1*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i3* getCastObject()
{
  unchecked {
return this.wrappedObject;
  }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i3*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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
private unsafe global::i3* wrappedObject;
}

public class cPDeltaForce : cObject
{


public enum eComponent : int
{
    Local1 = 0,
    FixedX = 1,
    FixedY = 2,
    FixedZ = 3,
}



internal unsafe cPDeltaForce(global::i4* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i4* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i4*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::i4* wrappedObject;
}

public class cRecConstraintGeneral : cObject
{


public enum eTypeDof : int
{
    Displacement1 = 1,
    Displacement2 = 2,
    Displacement3 = 3,
    Rotation1 = 4,
    Rotation2 = 5,
    Rotation3 = 6,
}



internal unsafe cRecConstraintGeneral(global::i5* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i5* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i5*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::i5* wrappedObject;
}

public class cRecHardening : cObject
{


protected unsafe new global::i6* getCastObject()
{
  unchecked {
return this.wrappedObject;
  }
}

internal unsafe cRecHardening(global::i6* l)
 : base((global::NativeObject*)l)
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
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i6*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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
private unsafe global::i6* wrappedObject;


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

public class cRecPropFrameVar : cObject
{


public enum eTypeInterpolation : int
{
    Linear = 1,
    Parabolic = 2,
    Cubic = 3,
}


public enum eTypeLength : int
{
    NonprismVar = 1,
    NonprismAbs = 2,
}



internal unsafe cRecPropFrameVar(global::i7* l)
 : base((global::NativeObject*)l)
{
}


private void ReleaseResources()
{
        unchecked
        {
        }
}

protected unsafe new global::i7* getCastObject()
{
    unchecked {
        return wrappedObject;
    }
}

protected unsafe override void* getWrappedObject()
{
    unchecked {
        return ((void*)(this.wrappedObject));
    }
}

protected unsafe override void setWrappedObject(void* pWrappedObject)
{
    unchecked {
        this.wrappedObject = ((global::i7*)(pWrappedObject));
    }
}

protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
{
  if (A_0) {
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

private unsafe global::i7* wrappedObject;
}
}
