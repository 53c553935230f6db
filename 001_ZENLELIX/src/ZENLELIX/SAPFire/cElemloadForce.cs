/*
 * Wraps a native ElemloadForce as a cElemload. It keeps a typed pointer behind the wrapped-object
 * overrides and an eComponent set split into Local and Fixed members.
 */
namespace ZENLELIX.SAPFire
{
  public class cElemloadForce : cElemload

  {
    /// <summary>
    /// Local members are 11 to 16 and Fixed members 21 to 26, the same numbers as
    /// cElemloadDisp.eComponent. The values are explicit, not taken from position.
    /// </summary>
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

    /// <summary>
    /// The base receives the pointer as a NativeLongBlock32.
    /// </summary>
    internal unsafe cElemloadForce(global::CaltaZa.ElemloadForce* pNative)
    : base((global::NativeLongBlock32*) pNative)
    {
    }
#nullable restore

    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Properties

    /// <summary>
    /// Returns the typed field set by setWrappedObject.
    /// </summary>
    protected unsafe global::CaltaZa.ElemloadForce* getCastObject()
    {
      unsafe
      {
        return ( this.m_ElemloadForce_ );
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_ElemloadForce_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadForce_ = (global::CaltaZa.ElemloadForce*)pWrappedObject;
    }

    /// <summary>
    /// Base disposal sits in a finally after ReleaseResources; with disposing false, only
    /// base.Dispose(false) is called.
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
