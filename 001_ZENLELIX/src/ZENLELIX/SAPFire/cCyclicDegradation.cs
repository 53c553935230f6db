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

     unsafe internal cCyclicDegradation(NativeCyclicDegradation* pWrappedObject) : base((NativeObject*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe NativeCyclicDegradation* getCastObject()
     {
        return (NativeCyclicDegradation*)getWrappedObject();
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
