/*
 * Wraps a native ElemloadGravity as a cElemload. It has a typed pointer behind the wrapped-object
 * overrides and an eComponent set of three Fixed members.
 */
namespace ZENLELIX.SAPFire
{
  public class cElemloadGravity : cElemload

  {
    /// <summary>
    /// Holds only the Fixed members, with the same values 21 to 23 as FixedFX to FixedFZ in
    /// cElemloadForce.
    /// </summary>
    public enum eComponent
    {
      FixedFX = 21,
      FixedFY = 22,
      FixedFZ = 23
    }

    private unsafe global::CaltaZa.ElemloadGravity* m_ElemloadGravity_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Passes the pointer to the base as a NativeLongBlock32.
    /// </summary>
    internal unsafe cElemloadGravity(global::CaltaZa.ElemloadGravity* pNative)
    : base((global::NativeLongBlock32*) pNative)
    {

    }

#nullable restore
    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Methods

#nullable disable
    /// <summary>
    /// Returns the stored typed pointer without a cast.
    /// </summary>
    protected unsafe global::CaltaZa.ElemloadGravity* getCastObject()
    {
      unsafe
      {
        return  (this.m_ElemloadGravity_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_ElemloadGravity_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadGravity_ = (global::CaltaZa.ElemloadGravity*)pWrappedObject;
    }

    /// <summary>
    /// The finally keeps base.Dispose(true) running even if ReleaseResources throws; when disposing
    /// is false, only the base is released.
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
#nullable restore
  }
}
