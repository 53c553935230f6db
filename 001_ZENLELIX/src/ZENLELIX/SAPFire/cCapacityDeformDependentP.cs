namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformDependentP : cCapacityDeform
  {
     unsafe private NativeCapacityDeformDependentP* cast;

     // *********************************************************************************************************
     // * PRIVATE
     // *********************************************************************************************************

     // *********************************************************************************************************
     // * PUBLIC
     // *********************************************************************************************************

     internal unsafe cCapacityDeformDependentP(NativeCapacityDeformDependentP* pWrappedObject) : base((NativeCapacityDeform*)pWrappedObject)
     {
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCapacityDeformDependentP* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCapacityDeformDependentP*)pWrappedObject;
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
