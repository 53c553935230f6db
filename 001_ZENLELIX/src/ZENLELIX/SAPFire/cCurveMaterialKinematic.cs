/*
 * Wraps a native CurveMaterialKinematic as a cCurveMaterial. Its typed pointer field is what
 * getWrappedObject returns and what setWrappedObject replaces, and disposal chains to the base.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialKinematic : cCurveMaterial
  {
    /// <summary>
    /// Typed view of the native object, read and written only through the overrides below.
    /// </summary>
    private unsafe global::CaltaZa.CurveMaterialKinematic* m_CurveMaterialKinematic_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// The base receives the pointer cast to CurveMaterial.
    /// </summary>
    internal unsafe cCurveMaterialKinematic(global::CaltaZa.CurveMaterialKinematic* pNative)
    : base((global::CaltaZa.CurveMaterial*) pNative)
    {
      
    }

#nullable restore
    
    #endregion

    private void ReleaseResources()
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
      return m_CurveMaterialKinematic_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_CurveMaterialKinematic_ = (global::CaltaZa.CurveMaterialKinematic*) pWrappedObject;
    }

    /// <summary>
    /// When disposing, the base is disposed in a finally after ReleaseResources, so a throw there
    /// still releases the base; otherwise only the base runs.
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
