/*
 * Wraps a native CurveMaterialTakeda as a cCurveMaterial. It keeps a typed pointer reached through
 * the wrapped-object overrides and chains disposal to the base.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialTakeda : cCurveMaterial
  {
    /// <summary>
    /// Written only by setWrappedObject.
    /// </summary>
    private unsafe global::CaltaZa.CurveMaterialTakeda* m_CurveMaterialTakeda_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// The base takes the pointer cast to CurveMaterial.
    /// </summary>
    internal unsafe cCurveMaterialTakeda(global::CaltaZa.CurveMaterialTakeda* pNative)
    : base((global::CaltaZa.CurveMaterial*) pNative)
    {
      
    }

#nullable restore
    #endregion

    private void ReleaseResources()
    {

    }

    #region

    /// <summary>
    /// Gives the typed pointer, so derived code needs no cast.
    /// </summary>
    protected unsafe global::CaltaZa.CurveMaterialTakeda* getCastObject()

    {
      unsafe
      {
        return (this.m_CurveMaterialTakeda_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_CurveMaterialTakeda_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialTakeda_ = (global::CaltaZa.CurveMaterialTakeda*)pWrappedObject;
    }

    /// <summary>
    /// ReleaseResources runs first and the base disposal follows in a finally; when disposing is
    /// false, only the base is called.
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
