/*
 * Abstract base for the material curve wrappers. It passes a CaltaZa.CurveMaterial pointer to
 * cObject and exposes two nested enumerations for the derived curves. It has no pointer field; its
 * typed accessor casts the result of the virtual getWrappedObject.
 */
namespace ZENLELIX.SAPFire
{
  public abstract class cCurveMaterial : cObject
  {
     /// <summary>
     /// Members take the implicit values 0, 1 and 2 in declared order, so any code that stores them
     /// as integers depends on that order.
     /// </summary>
     public enum eACDeforTerm { IO, LS, CP };

     // ###################################################################################################
     // # CYCLIC STATE DETERIORATION
     // ###################################################################################################

     public enum eStateDeforTerm { Eneg, Dneg, Cneg, Bneg, Bpos, Cpos, Dpos, Epos };

     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************


     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     internal unsafe cCurveMaterial(CaltaZa.CurveMaterial* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe CaltaZa.CurveMaterial* getCastObject()
     {
        // The address comes from whichever getWrappedObject override the concrete subclass
        // supplies, and the cast is unchecked.
        return (CaltaZa.CurveMaterial*)getWrappedObject();
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // On the managed path base.Dispose(true) runs in finally; the finalizer path calls
        // base.Dispose(false) directly.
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
