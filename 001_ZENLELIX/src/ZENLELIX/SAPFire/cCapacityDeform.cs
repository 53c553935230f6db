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

     unsafe internal cCapacityDeform(NativeCapacityDeform* pWrappedObject) : base((NativeObject*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCapacityDeform* getCastObject()
     {
        return (NativeCapacityDeform*)getWrappedObject();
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
