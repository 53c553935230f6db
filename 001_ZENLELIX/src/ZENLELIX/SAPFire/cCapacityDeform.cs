/*
 * Abstract base for the capacity-deformation wrappers. It hands a CaltaZa.CapacityDeform pointer
 * up to cObject as a CaltaZa.Object* and keeps no pointer of its own.
 */
namespace ZENLELIX.SAPFire
{
  public abstract class cCapacityDeform : cObject
  {
     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     unsafe internal cCapacityDeform(CaltaZa.CapacityDeform* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CapacityDeform* getCastObject()
     {
        // Reinterprets whatever the virtual getWrappedObject returns, so a subclass override
        // decides the address. The pointer cast is unchecked and assumes the native object is a
        // CapacityDeform.
        return (CaltaZa.CapacityDeform*)getWrappedObject();
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // The finalizer path calls base.Dispose(false) directly, while the managed path puts
        // base.Dispose(true) in finally.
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
