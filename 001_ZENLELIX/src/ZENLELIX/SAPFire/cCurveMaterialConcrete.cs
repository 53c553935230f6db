/*
 * Wraps a native CaltaZa.CurveMaterialConcrete under cCurveMaterial and stores a typed copy of the
 * pointer. setWrappedObject writes that copy, and getWrappedObject and getCastObject read it, so
 * the base and typed accessors give the same address.
 */
namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialConcrete : cCurveMaterial
  {
     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     unsafe private CaltaZa.CurveMaterialConcrete* cast;

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     unsafe internal cCurveMaterialConcrete(CaltaZa.CurveMaterialConcrete* pWrappedObject) : base((CaltaZa.CurveMaterial*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe CaltaZa.CurveMaterialConcrete* getCastObject()
     {
        // Returns the field directly instead of casting getWrappedObject; it is null until
        // setWrappedObject runs.
        return this.cast;
     }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        // The cast is unchecked, so only a CurveMaterialConcrete address gives a valid typed
        // pointer.
        this.cast = (CaltaZa.CurveMaterialConcrete*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // The managed path disposes the base in finally; the finalizer path calls
        // base.Dispose(false).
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
