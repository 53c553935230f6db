using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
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
}
