namespace ZENLELIX.SAPFire
{
  public class cCyclicDegradationDefault : cCyclicDegradation
  {
     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     unsafe private NativeCyclicDegradationDefault* cast;

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     unsafe internal cCyclicDegradationDefault(NativeCyclicDegradationDefault* pWrappedObject) : base((NativeCyclicDegradation*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCyclicDegradationDefault* getCastObject() { return cast; }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCyclicDegradationDefault*)pWrappedObject;
     }

     // ***********************************************************************
     // * DISPOSAL
     // ***********************************************************************

     protected override void Dispose(bool disposing)
     {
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
