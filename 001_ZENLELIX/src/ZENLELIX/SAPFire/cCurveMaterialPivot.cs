/*
 * Wraps a native CurveMaterialPivot as a cCurveMaterial. A typed pointer sits behind the
 * wrapped-object overrides, and disposal hands on to the base.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialPivot : cCurveMaterial
  {
    /// <summary>
    /// Holds whatever setWrappedObject last stored.
    /// </summary>
    private unsafe global::CaltaZa.CurveMaterialPivot* m_CurveMaterialPivot_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Passes the pointer to the base cast to CurveMaterial.
    /// </summary>
    internal unsafe cCurveMaterialPivot(global::CaltaZa.CurveMaterialPivot* pNative)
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
    /// Returns the stored typed pointer without any cast.
    /// </summary>
    protected unsafe global::CaltaZa.CurveMaterialPivot* getCastObject()

    {
      unsafe
      {
        return  (this.m_CurveMaterialPivot_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_CurveMaterialPivot_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialPivot_ = (global::CaltaZa.CurveMaterialPivot*)pWrappedObject;
    }

    /// <summary>
    /// The base is disposed from a finally so that it still runs if ReleaseResources throws; with
    /// disposing false, only base.Dispose(false) runs.
    /// </summary>
    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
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
