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
}
