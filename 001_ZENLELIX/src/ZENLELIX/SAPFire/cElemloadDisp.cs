/*
 * Wraps a native ElemloadDisp as a cElemload, with a typed pointer behind the wrapped-object
 * overrides. It adds two enumerations, the load components and eTypeLoadDisp.
 */
namespace ZENLELIX.SAPFire
{
  public class cElemloadDisp : cElemload
  {
    /// <summary>
    /// Local members use 11 to 16 and Fixed members 21 to 26, the same values as
    /// cElemloadForce.eComponent. The values are explicit, so member order does not set them.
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

    /// <summary>
    /// Starts at 1, so a default-initialized value of 0 matches no member.
    /// </summary>
    public enum eTypeLoadDisp
    {
      Ground = 1,
      AtAdd = 2
    }

    private unsafe global::CaltaZa.ElemloadDisp* m_ElemloadDisp_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Passes the pointer to the base as a NativeLongBlock32.
    /// </summary>
    internal unsafe cElemloadDisp(global::CaltaZa.ElemloadDisp* pNative)
    : base((global::NativeLongBlock32*) pNative)
    {

    }

    #endregion

    private void ReleaseResources()
    {
    }

    #region Protected Methods

    /// <summary>
    /// Returns the typed field without a cast.
    /// </summary>
    protected unsafe global::CaltaZa.ElemloadDisp* getCastObject()
    {
      unsafe
      {
        return (this.m_ElemloadDisp_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_ElemloadDisp_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_ElemloadDisp_ = (global::CaltaZa.ElemloadDisp*)pWrappedObject;
    }

    /// <summary>
    /// The base is disposed in a finally so that a throw from ReleaseResources cannot skip it; with
    /// disposing false, only the base runs.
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
