/*
 * Wraps a native DependParamHardening directly under cObject. A typed pointer sits behind the
 * wrapped-object overrides, alongside an eType enumeration with values 1 and 2.
 */
namespace ZENLELIX.SAPFire
{
  public class cDependParamHardening : cObject
  {
    /// <summary>
    /// Values start at 1, so the default value 0 matches no member; they are explicit, so
    /// reordering the members keeps their numbers.
    /// </summary>
    public enum eType
    {
      PRel = 1,
      MMAngRel = 2
    }

    private unsafe global::CaltaZa.DependParamHardening* m_DependParamHardening_;

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Passes the pointer to the base as CaltaZa.Object.
    /// </summary>
    internal unsafe cDependParamHardening(global::CaltaZa.DependParamHardening* pNative)
    : base((global::CaltaZa.Object*) pNative)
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
    protected unsafe global::CaltaZa.DependParamHardening* getCastObject()
    {
      unsafe
      {
        return (this.m_DependParamHardening_);
      }
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_DependParamHardening_;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_DependParamHardening_ = (global::CaltaZa.DependParamHardening*)pWrappedObject;
    }

    /// <summary>
    /// base.Dispose(true) runs from a finally even if ReleaseResources throws; with disposing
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
