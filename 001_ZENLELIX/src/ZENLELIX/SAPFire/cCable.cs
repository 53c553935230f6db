using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Cable element object.
  /// </summary>
  public class cCable : cElement
  {
    private unsafe CaltaZa.Cable* m_pObject;

    /// <summary>
    /// Constructor.
    /// </summary>
    /// <param name="pWrappedObject">Pointer to wrapped object.</param>
    internal unsafe cCable(CaltaZa.Cable* pWrappedObject)
      : base((CaltaZa.Element*)pWrappedObject)
    {}
    #region Finalization
    private void Clean()
    {}

    /// <summary>
    /// Overriden to perform cleanup
    /// </summary>
    /// <param name="disposing">true=Dispose() was called explicitedly;false=Garbage Collection called Dispose()</param>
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

    protected unsafe CaltaZa.Cable* getCastObject()
    {
      return m_pObject;
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_pObject;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_pObject = (CaltaZa.Cable*)pWrappedObject;
    }
    
    #endregion
  }
}
