using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Angle coordinate system definition.
  /// </summary>
  public class cCoordSysAngle : cCoordSys
  {
    private unsafe CaltaZa.CoordSysAngle* m_pObject; 
    
    /// <summary>
    /// Constructor.
    /// </summary>
    /// <param name="pWrappedObject">Pointer to wrapped object.</param>
    public unsafe cCoordSysAngle(CaltaZa.CoordSysAngle* pWrappedObject) : base((CaltaZa.CoordSys*)pWrappedObject) { }
        
    #region Finalization
    private void Clean() { }

    /// <summary>
    /// Overriden to perform cleanup
    /// </summary>
    /// <param name="disposing">true=Dispose() was called explicitly;false=Garbage Collection called Dispose()</param>
    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
    {
      if (disposing)
      {
        try
        {
          Clean();
        }
        finally
        {
          base.Dispose(true);
        }
      }
      else
        base.Dispose(false);
    }

    #endregion

    #region overriden abstract methods

    protected unsafe CaltaZa.CoordSysAngle* getCastObject()
    {
      return m_pObject;
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_pObject;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_pObject = (CaltaZa.CoordSysAngle*)pWrappedObject;
    }
    
    #endregion
  }
}
