/*
 * Wraps a native CaltaZa.CapacityDeformIndependent under cCapacityDeform. It keeps its own typed
 * pointer, which setWrappedObject assigns and getWrappedObject and getCastObject return, so the
 * base class's cast accessor and this one yield the same address.
 */
namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformIndependent : cCapacityDeform
  {

     /// <summary>
     /// Typed native pointer; it is null until setWrappedObject assigns it.
     /// </summary>
     unsafe private CaltaZa.CapacityDeformIndependent* cast;

     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     internal unsafe cCapacityDeformIndependent(CaltaZa.CapacityDeformIndependent* pWrappedObject) : base((CaltaZa.CapacityDeform*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CapacityDeformIndependent* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     /// <summary>
     /// The void pointer is cast without a check, so only a CapacityDeformIndependent address gives
     /// a usable typed pointer.
     /// </summary>
     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.CapacityDeformIndependent*)pWrappedObject;
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

     protected override void Dispose(bool disposing)
     {
        // Managed disposal calls base.Dispose(true) from finally, while finalizer-driven disposal
        // goes directly to base.Dispose(false).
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
