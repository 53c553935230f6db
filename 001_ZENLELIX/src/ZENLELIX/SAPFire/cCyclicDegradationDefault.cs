/*
 * Wraps a native CaltaZa.CyclicDegradationDefault under cCyclicDegradation. It keeps a typed
 * pointer that setWrappedObject fills and that getWrappedObject and getCastObject return. Since
 * getWrappedObject is overridden here, the base class's cast accessor reads the same field.
 */
namespace ZENLELIX.SAPFire
{
  public class cCyclicDegradationDefault : cCyclicDegradation
  {
     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     unsafe private CaltaZa.CyclicDegradationDefault* cast;

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     unsafe internal cCyclicDegradationDefault(CaltaZa.CyclicDegradationDefault* pWrappedObject) : base((CaltaZa.CyclicDegradation*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe CaltaZa.CyclicDegradationDefault* getCastObject() { return cast; }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe override void* getWrappedObject()
     {
        // Null until setWrappedObject has stored a pointer.
        return this.cast;
     }

     /// <summary>
     /// Stores the address with an unchecked cast, so it must refer to a CyclicDegradationDefault.
     /// </summary>
     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (CaltaZa.CyclicDegradationDefault*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
        // With disposing true, the base is disposed from finally and still runs after a throw in
        // the try block; with false, base.Dispose(false) runs alone.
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
