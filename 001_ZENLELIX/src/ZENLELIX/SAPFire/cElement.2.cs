using ZENLELIX.SAPFire.Common;
using ZENLELIX.ServiceWire;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialElastic : cCurveMaterial
  {
    private unsafe global::CurveMaterialElasticNative* m_CurveMaterialElastic_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialElastic(global::CurveMaterialElasticNative* l)
    : base((global::CurveMaterialNative*) l)
    {

    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CurveMaterialElasticNative* getCastObject()
    {
      unsafe
      {
        return (this.m_CurveMaterialElastic_);
      }
    }
   
    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_CurveMaterialElastic_;
    }
    
    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialElastic_ = (global::CurveMaterialElasticNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cCurveMaterialKinematic : cCurveMaterial
  {
    private unsafe global::CurveMaterialKinematicNative* m_CurveMaterialKinematic_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialKinematic(global::CurveMaterialKinematicNative* l)
    : base((global::CurveMaterialNative*) l)
    {
      
    }

#nullable restore
    
    #endregion

    private void InitializeComponent()
    {
    }

    #region

    protected unsafe global::CurveMaterialKinematicNative* getCastObject()

    {
      unsafe
      {
        return (this.m_CurveMaterialKinematic_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_CurveMaterialKinematic_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialKinematic_ = (global::CurveMaterialKinematicNative*) pWrappedObject;
    }

    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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
    #endregion
  }

  public class cCurveMaterialPivot : cCurveMaterial
  {
    private unsafe global::CurveMaterialPivotNative* m_CurveMaterialPivot_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialPivot(global::CurveMaterialPivotNative* l)
    : base((global::CurveMaterialNative*) l)
    {
    }

#nullable restore
    
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CurveMaterialPivotNative* getCastObject()

    {
      unsafe
      {
        return  (this.m_CurveMaterialPivot_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_CurveMaterialPivot_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialPivot_ = (global::CurveMaterialPivotNative*)pWrappedObject;
    }

    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cCurveMaterialTakeda : cCurveMaterial
  {
    private unsafe global::CurveMaterialTakedaNative* m_CurveMaterialTakeda_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialTakeda(global::CurveMaterialTakedaNative* l)
    : base((global::CurveMaterialNative*) l)
    {
      
    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {

    }

    #region

    protected unsafe global::CurveMaterialTakedaNative* getCastObject()

    {
      unsafe
      {
        return (this.m_CurveMaterialTakeda_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_CurveMaterialTakeda_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialTakeda_ = (global::CurveMaterialTakedaNative*)pWrappedObject;
    }

    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cDependParamHardening : cObject
  {
    public enum eType
    {
      PRel = 1,
      MMAngRel = 2
    }

    private unsafe global::DependParamHardeningNative* m_DependParamHardening_;

    #region Internal Constructors

#nullable disable

    internal unsafe cDependParamHardening(global::DependParamHardeningNative* l)
    : base((global::NativeObject*) l)
    {
      
    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::DependParamHardeningNative* getCastObject()
    {
      unsafe
      {
        return (this.m_DependParamHardening_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_DependParamHardening_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_DependParamHardening_ = (global::DependParamHardeningNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cElemloadDeform : cElemload
  {
    public enum eComponent
    {
      LineResultantP = 41,
      LineResultantV2 = 42,
      LineResultantV3 = 43,
      LineResultantT = 44,
      LineResultantM2 = 45,
      LineResultantM3 = 46
    }

    private unsafe global::ElemloadDeformNative* m_ElemloadDeform_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadDeform(global::ElemloadDeformNative* l)
    : base((global::NativeLongBlock32*) l)
    {

    }
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::ElemloadDeformNative* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadDeform_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_ElemloadDeform_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadDeform_ = (global::ElemloadDeformNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cElemloadDisp : cElemload
  {
    public enum eComponent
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
      FixedMZ = 26
    }

    public enum eTypeLoadDisp
    {
      Ground = 1,
      AtAdd = 2
    }

    private unsafe global::ElemloadDispNative* m_ElemloadDisp_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadDisp(global::ElemloadDispNative* l)
    : base((global::NativeLongBlock32*) l)
    {

    }

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::ElemloadDispNative* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadDisp_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_ElemloadDisp_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadDisp_ = (global::ElemloadDispNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }

  public class cElemloadForce : cElemload

  {
    public enum eComponent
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
      FixedMZ = 26
    }

    private unsafe global::ElemloadForceNative* m_ElemloadForce_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadForce(global::ElemloadForceNative* l)
    : base((global::NativeLongBlock32*) l)
    {
    }
#nullable restore

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::ElemloadForceNative* getCastObject()
    {
      unsafe
      {
        return ( this.m_ElemloadForce_ );
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_ElemloadForce_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadForce_ = (global::ElemloadForceNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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
    #endregion
  }

  public class cElemloadGravity : cElemload

  {
    public enum eComponent
    {
      FixedFX = 21,
      FixedFY = 22,
      FixedFZ = 23
    }

    private unsafe global::ElemloadGravityNative* m_ElemloadGravity_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadGravity(global::ElemloadGravityNative* l)
    : base((global::NativeLongBlock32*) l)
    {

    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

#nullable disable
    protected unsafe global::ElemloadGravityNative* getCastObject()
    {
      unsafe
      {
        return  (this.m_ElemloadGravity_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_ElemloadGravity_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadGravity_ = (global::ElemloadGravityNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
#nullable restore
  }

  public class cElemloadPorePress : cElemload
  {
    public enum eComponent
    {
      Scalar = 0
    }

    private unsafe global::ElemloadPorePressNative* m_ElemloadPorePress_;

    #region Internal Constructors
#nullable disable

    internal unsafe cElemloadPorePress(global::ElemloadPorePressNative* l)
    : base((global::NativeLongBlock32*) l)
    {

    }
#nullable restore

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::ElemloadPorePressNative* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadPorePress_);
      }
    }
    
    protected override unsafe void* getWrappedObject()
    {
      return (void*)m_ElemloadPorePress_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadPorePress_ = (global::ElemloadPorePressNative*)pWrappedObject;
    }

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool A_0)
    {
      if (A_0)
      {
        try
        {
          this.InitializeComponent();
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

    #endregion
  }
}
