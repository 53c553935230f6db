/*
 * Abstract base for the cyclic degradation wrappers. It passes a CaltaZa.CyclicDegradation pointer
 * up to cObject and keeps no pointer itself.
 */
namespace ZENLELIX.SAPFire
{
  public abstract class cCyclicDegradation : cObject
  {
     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     unsafe internal cCyclicDegradation(CaltaZa.CyclicDegradation* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe CaltaZa.CyclicDegradation* getCastObject()
     {
        // Uses the virtual getWrappedObject, so the subclass override supplies the address; the
        // pointer cast is unchecked and assumes a CyclicDegradation-derived native object.
        return (CaltaZa.CyclicDegradation*)getWrappedObject();
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // Managed disposal reaches base.Dispose(true) through finally, so a throw in try cannot
        // skip it; finalization calls base.Dispose(false).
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
