/*
 * Wraps a native ElemloadDeform as a cElemload. It gives the load a typed pointer behind the
 * wrapped-object overrides and an eComponent set numbered 41 to 46.
 */
namespace ZENLELIX.SAPFire
{
  public class cElemloadDeform : cElemload
  {
    /// <summary>
    /// Values are explicit and run from 41 to 46 in member order, apart from the 11 to 26 used by
    /// cElemloadForce and cElemloadDisp.
    /// </summary>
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

    /// <summary>
    /// The base takes the pointer as a NativeLongBlock32.
    /// </summary>
    internal unsafe cElemloadDeform(global::CaltaZa.ElemloadDeform* pNative)
    : base((global::NativeLongBlock32*) pNative)
    {

    }
    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Properties

    /// <summary>
    /// Returns the typed field, so no cast is needed.
    /// </summary>
    protected unsafe global::CaltaZa.ElemloadDeform* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadDeform_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_ElemloadDeform_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadDeform_ = (global::CaltaZa.ElemloadDeform*)pWrappedObject;
    }

    /// <summary>
    /// Base disposal runs in a finally after ReleaseResources; when disposing is false, only
    /// base.Dispose(false) runs.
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
