/*
 * Wraps a native ElemloadPorePress as a cElemload. It keeps a typed pointer behind the
 * wrapped-object overrides and a one-member eComponent.
 */
namespace ZENLELIX.SAPFire
{
  public class cElemloadPorePress : cElemload
  {
    public enum eComponent
    {
      /// <summary>
      /// The single member has the value 0, which is also the enum's default value.
      /// </summary>
      Scalar = 0
    }

    private unsafe global::CaltaZa.ElemloadPorePress* m_ElemloadPorePress_;

    #region Internal Constructors
#nullable disable

    /// <summary>
    /// The base takes the pointer as a NativeLongBlock32.
    /// </summary>
    internal unsafe cElemloadPorePress(global::CaltaZa.ElemloadPorePress* pNative)
    : base((global::NativeLongBlock32*) pNative)
    {

    }
#nullable restore

    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Methods

    /// <summary>
    /// Returns the typed field set by setWrappedObject.
    /// </summary>
    protected unsafe global::CaltaZa.ElemloadPorePress* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadPorePress_);
      }
    }
    
    protected override unsafe void* getWrappedObject()
    {
      return m_ElemloadPorePress_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadPorePress_ = (global::CaltaZa.ElemloadPorePress*)pWrappedObject;
    }

    /// <summary>
    /// ReleaseResources runs before the base disposal, which sits in a finally; with disposing
    /// false, only base.Dispose(false) runs.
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
