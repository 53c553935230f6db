using ServiceWire;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialElastic : cCurveMaterial
  {
    private unsafe global::CaltaZa.CurveMaterialElastic* m_CurveMaterialElastic_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialElastic(global::CaltaZa.CurveMaterialElastic* l)
    : base((global::CaltaZa.CurveMaterial*) l)
    {

    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CaltaZa.CurveMaterialElastic* getCastObject()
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
      m_CurveMaterialElastic_ = (global::CaltaZa.CurveMaterialElastic*)pWrappedObject;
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
    private unsafe global::CaltaZa.CurveMaterialKinematic* m_CurveMaterialKinematic_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialKinematic(global::CaltaZa.CurveMaterialKinematic* l)
    : base((global::CaltaZa.CurveMaterial*) l)
    {
      
    }

#nullable restore
    
    #endregion

    private void InitializeComponent()
    {
    }

    #region

    protected unsafe global::CaltaZa.CurveMaterialKinematic* getCastObject()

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
      m_CurveMaterialKinematic_ = (global::CaltaZa.CurveMaterialKinematic*) pWrappedObject;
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
    private unsafe global::CaltaZa.CurveMaterialPivot* m_CurveMaterialPivot_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialPivot(global::CaltaZa.CurveMaterialPivot* l)
    : base((global::CaltaZa.CurveMaterial*) l)
    {
    }

#nullable restore
    
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CaltaZa.CurveMaterialPivot* getCastObject()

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
      m_CurveMaterialPivot_ = (global::CaltaZa.CurveMaterialPivot*)pWrappedObject;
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
    private unsafe global::CaltaZa.CurveMaterialTakeda* m_CurveMaterialTakeda_;

    #region Internal Constructors

#nullable disable

    internal unsafe cCurveMaterialTakeda(global::CaltaZa.CurveMaterialTakeda* l)
    : base((global::CaltaZa.CurveMaterial*) l)
    {
      
    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {

    }

    #region

    protected unsafe global::CaltaZa.CurveMaterialTakeda* getCastObject()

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
      m_CurveMaterialTakeda_ = (global::CaltaZa.CurveMaterialTakeda*)pWrappedObject;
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

    private unsafe global::CaltaZa.DependParamHardening* m_DependParamHardening_;

    #region Internal Constructors

#nullable disable

    internal unsafe cDependParamHardening(global::CaltaZa.DependParamHardening* l)
    : base((global::CaltaZa.Object*) l)
    {
      
    }

#nullable restore
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::CaltaZa.DependParamHardening* getCastObject()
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
      m_DependParamHardening_ = (global::CaltaZa.DependParamHardening*)pWrappedObject;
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

    private unsafe global::CaltaZa.ElemloadDeform* m_ElemloadDeform_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadDeform(global::CaltaZa.ElemloadDeform* l)
    : base((global::NativeLongBlock32*) l)
    {

    }
    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::CaltaZa.ElemloadDeform* getCastObject()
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
      m_ElemloadDeform_ = (global::CaltaZa.ElemloadDeform*)pWrappedObject;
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

    private unsafe global::CaltaZa.ElemloadDisp* m_ElemloadDisp_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadDisp(global::CaltaZa.ElemloadDisp* l)
    : base((global::NativeLongBlock32*) l)
    {

    }

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CaltaZa.ElemloadDisp* getCastObject()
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
      m_ElemloadDisp_ = (global::CaltaZa.ElemloadDisp*)pWrappedObject;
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

    private unsafe global::CaltaZa.ElemloadForce* m_ElemloadForce_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadForce(global::CaltaZa.ElemloadForce* l)
    : base((global::NativeLongBlock32*) l)
    {
    }
#nullable restore

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Properties

    protected unsafe global::CaltaZa.ElemloadForce* getCastObject()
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
      m_ElemloadForce_ = (global::CaltaZa.ElemloadForce*)pWrappedObject;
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

    private unsafe global::CaltaZa.ElemloadGravity* m_ElemloadGravity_;

    #region Internal Constructors

#nullable disable

    internal unsafe cElemloadGravity(global::CaltaZa.ElemloadGravity* l)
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
    protected unsafe global::CaltaZa.ElemloadGravity* getCastObject()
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
      m_ElemloadGravity_ = (global::CaltaZa.ElemloadGravity*)pWrappedObject;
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

    private unsafe global::CaltaZa.ElemloadPorePress* m_ElemloadPorePress_;

    #region Internal Constructors
#nullable disable

    internal unsafe cElemloadPorePress(global::CaltaZa.ElemloadPorePress* l)
    : base((global::NativeLongBlock32*) l)
    {

    }
#nullable restore

    #endregion

    private void InitializeComponent()
    {
    }

    #region Protected Methods

    protected unsafe global::CaltaZa.ElemloadPorePress* getCastObject()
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
      m_ElemloadPorePress_ = (global::CaltaZa.ElemloadPorePress*)pWrappedObject;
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
