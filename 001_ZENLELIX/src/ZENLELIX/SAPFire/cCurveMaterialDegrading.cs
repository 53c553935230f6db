/*
 * Typed wrapper for a native CaltaZa.CurveMaterialDegrading under cCurveMaterial, with its own
 * two-value strain option enum. The pointer copy kept here is set through setWrappedObject and
 * returned by both getWrappedObject and getCastObject.
 */
namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialDegrading : cCurveMaterial
  {
     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     unsafe private CaltaZa.CurveMaterialDegrading* cast;

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     public enum eTypeStrainSF
     {
        /// <summary>
        /// None has the value 0 and is the default for this enum; Yield is 1.
        /// </summary>
        None,
        Yield
     }

     unsafe internal cCurveMaterialDegrading(CaltaZa.CurveMaterialDegrading* pWrappedObject) : base((CaltaZa.CurveMaterial*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe CaltaZa.CurveMaterialDegrading* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        // The cast is not checked, so the incoming address must be a CurveMaterialDegrading.
        this.cast = (CaltaZa.CurveMaterialDegrading*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // When disposing is true, the base is disposed from a finally block so it still happens
        // after a throw in try. When it is false, the call goes directly to base.Dispose(false).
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
