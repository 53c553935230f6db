/*
 * Wraps a native CaltaZa.AgeCreep object under the cObject base, which receives the pointer as a
 * CaltaZa.Object*. This class keeps its own typed copy of the pointer. Only setWrappedObject
 * writes that copy, and both getWrappedObject and getCastObject return it.
 */
namespace ZENLELIX.SAPFire
{
  public class cAgeCreep : cObject
  {
     /// <summary>
     /// Typed native pointer; it is null until setWrappedObject stores one.
     /// </summary>
     unsafe private CaltaZa.AgeCreep* cast;

     // ####################################################################################################
     // # PRIVATE
     // ####################################################################################################

     // ####################################################################################################
     // # PUBLIC
     // ####################################################################################################

     internal unsafe cAgeCreep(CaltaZa.AgeCreep* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject)
     {
     }

     protected unsafe CaltaZa.AgeCreep* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.AgeCreep*)pWrappedObject;
     }

     // ####################################################################################################
     // # DISPOSAL
     // ####################################################################################################

     protected override void Dispose(bool disposing)
     {
        // On the managed path, base cleanup sits in finally so it still runs if a step in the try
        // block throws. The finalizer path goes straight to base.Dispose(false).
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
