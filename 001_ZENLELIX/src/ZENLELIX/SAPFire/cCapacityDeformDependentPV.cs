/*
 * Typed wrapper for a native CaltaZa.CapacityDeformDependentPV, handed to cCapacityDeform as its
 * general pointer type. The typed pointer kept here is set only through setWrappedObject;
 * getWrappedObject and getCastObject return it unchanged.
 */
namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformDependentPV : cCapacityDeform
  {
     /// <summary>
     /// Holds the typed address; it defaults to null until setWrappedObject runs.
     /// </summary>
     unsafe private CaltaZa.CapacityDeformDependentPV* cast;

     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     internal unsafe cCapacityDeformDependentPV(CaltaZa.CapacityDeformDependentPV* pWrappedObject) : base((CaltaZa.CapacityDeform*)pWrappedObject)
     {
     }



     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CapacityDeformDependentPV* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     /// <summary>
     /// Stores the pointer with an unchecked cast, so the caller must pass a
     /// CapacityDeformDependentPV address.
     /// </summary>
     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.CapacityDeformDependentPV*)pWrappedObject;
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

     protected override void Dispose(bool disposing)
     {
        // The disposing flag picks the path: true runs base cleanup from a finally block, and
        // false forwards straight to base.Dispose(false).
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
