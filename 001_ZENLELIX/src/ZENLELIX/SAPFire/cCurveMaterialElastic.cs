/*
 * Wraps a native CurveMaterialElastic as a cCurveMaterial. The base reaches its typed pointer
 * through the get and set wrapped-object overrides, and disposal chains to the base.
 */
namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialElastic : cCurveMaterial
  {
    private unsafe global::CaltaZa.CurveMaterialElastic* m_CurveMaterialElastic_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Hands the pointer to the base as its CurveMaterial type.
    /// </summary>
    internal unsafe cCurveMaterialElastic(global::CaltaZa.CurveMaterialElastic* pNative)
    : base((global::CaltaZa.CurveMaterial*) pNative)
    {

    }

#nullable restore
    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Methods

    /// <summary>
    /// Returns the typed field, so callers need no cast.
    /// </summary>
    protected unsafe global::CaltaZa.CurveMaterialElastic* getCastObject()
    {
      unsafe
      {
        return (this.m_CurveMaterialElastic_);
      }
    }
   
    protected override unsafe void* getWrappedObject()
    {
      return m_CurveMaterialElastic_;
    }
    
    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialElastic_ = (global::CaltaZa.CurveMaterialElastic*)pWrappedObject;
    }

    /// <summary>
    /// base.Dispose(true) sits in a finally, so it runs even if ReleaseResources throws; with
    /// disposing false, only the base is released.
    /// </summary>
    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing)
    {
      if (disposing)
      {
        try
        {
          this.ReleaseResources();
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
