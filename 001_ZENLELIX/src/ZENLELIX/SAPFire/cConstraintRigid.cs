/*
 * Wraps a native rigid constraint by raw pointer. The constructor hands the pointer to the
 * constraint base, and the wrapped-object overrides keep it in its ConstraintRigid type. Two enums
 * give fixed integer codes for a direction and a shape.
 */
using System.Drawing;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Rigid constraint.
  /// </summary>
  public class cConstraintRigid : cConstraint
  {
    /// <summary>
    /// Values are explicit, so reordering the members keeps each code; Auto is 0, which is also the
    /// value of an unset field of this type.
    /// </summary>
    public enum eTypeDirection
    {
      Auto = 0,
      X = 1,
      Y = 2,
      Z = 3
    }
    
    public enum eTypeShape
    {
      None = 0,
      Axis = 1,
      Plane = 2
    }

    private unsafe CaltaZa.ConstraintRigid* m_pObject;

    /// <summary>
    /// Constructor.
    /// </summary>
    /// <param name="pWrappedObject">Pointer to wrapped object.</param>
    public unsafe cConstraintRigid(CaltaZa.ConstraintRigid* pWrappedObject)
      : base((CaltaZa.Constraint*)pWrappedObject)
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
          // This runs in finally, so base cleanup still happens when Clean throws.
          base.Dispose(true);
        }
      }
      else
        base.Dispose(false);
    }

    #endregion

    #region overriden abstract methods

    protected unsafe CaltaZa.ConstraintRigid* getCastObject()
    {
      return m_pObject;
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_pObject;
    }

    /// <summary>
    /// The pointer is stored in its ConstraintRigid type; getWrappedObject and getCastObject both
    /// return it from here.
    /// </summary>
    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_pObject = (CaltaZa.ConstraintRigid*)pWrappedObject;
    }

    #endregion
  }
}
