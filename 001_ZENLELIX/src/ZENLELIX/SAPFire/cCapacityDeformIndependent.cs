namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformIndependent : cCapacityDeform
  {

     unsafe private NativeCapacityDeformIndependent* cast;

     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     internal unsafe cCapacityDeformIndependent(NativeCapacityDeformIndependent* pWrappedObject) : base((NativeCapacityDeform*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCapacityDeformIndependent* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCapacityDeformIndependent*)pWrappedObject;
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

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
