using System.Drawing;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Line constraint definition
  /// </summary>
  public class cConstraintLine : cConstraint
  {
    private unsafe CaltaZa.ConstraintLine* m_pObject;

    /// <summary>
    /// Constructor.
    /// </summary>
    /// <param name="pWrappedObject">Pointer to wrapped object.</param>
    public unsafe cConstraintLine(CaltaZa.ConstraintLine* pWrappedObject)
      : base((CaltaZa.Constraint*) pWrappedObject)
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

    protected unsafe CaltaZa.ConstraintLine* getCastObject()
    {
      return m_pObject;
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_pObject;
    }

    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_pObject = (CaltaZa.ConstraintLine*)pWrappedObject;
    }

    #endregion
  }
}
