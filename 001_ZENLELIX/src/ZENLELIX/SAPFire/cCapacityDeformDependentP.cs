/*
 * Wraps a native CaltaZa.CapacityDeformDependentP, passing it to cCapacityDeform as the more
 * general pointer type and keeping a typed copy here. Only setWrappedObject writes that copy;
 * getWrappedObject and the typed getCastObject both read it back.
 */
namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformDependentP : cCapacityDeform
  {
     /// <summary>
     /// Null until setWrappedObject assigns it.
     /// </summary>
     unsafe private CaltaZa.CapacityDeformDependentP* cast;

     // *********************************************************************************************************
     // * PRIVATE
     // *********************************************************************************************************

     // *********************************************************************************************************
     // * PUBLIC
     // *********************************************************************************************************

     internal unsafe cCapacityDeformDependentP(CaltaZa.CapacityDeformDependentP* pWrappedObject) : base((CaltaZa.CapacityDeform*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CapacityDeformDependentP* getCastObject() { return cast; }

     /// <summary>
     /// Because this overrides the virtual accessor, the inherited cCapacityDeform.getCastObject,
     /// which casts getWrappedObject, resolves to this same field.
     /// </summary>
     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.CapacityDeformDependentP*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // base.Dispose(true) sits in finally, so it still runs if anything in the try block
        // throws.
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
