/*
 * Wraps a native CaltaZa.CurveMaterialBRBHardening under cCurveMaterial and defines a two-value
 * strain option. Only setWrappedObject fills its typed pointer, and both getWrappedObject and
 * getCastObject return it. Since getWrappedObject is overridden here, the base class's cast
 * accessor also resolves to this field.
 */
namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialBRBHardening : cCurveMaterial
  {
     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     unsafe private CaltaZa.CurveMaterialBRBHardening* cast;

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     public enum eTypeStrainSF
     {
        /// <summary>
        /// None has the value 0, so any unassigned field of this enum, or its default, reads as
        /// None.
        /// </summary>
        None,
        Yield
     }

     unsafe internal cCurveMaterialBRBHardening(CaltaZa.CurveMaterialBRBHardening* pWrappedObject) : base((CaltaZa.CurveMaterial*)pWrappedObject)
     {
     }


     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CurveMaterialBRBHardening* getCastObject() { return cast; }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     /// <summary>
     /// Casts without a check, so the address must point to a CurveMaterialBRBHardening.
     /// </summary>
     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.CurveMaterialBRBHardening*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // base.Dispose(true) in finally runs even if the try block throws; without disposing, only
        // base.Dispose(false) runs.
        if (disposing)
        {
           try
           {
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
  }
}
