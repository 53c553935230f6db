namespace ZENLELIX.SAPFire
{
  public class cCapacityDeformDependentPV : cCapacityDeform
  {
     unsafe private NativeCapacityDeformDependentPV* cast;

     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     internal unsafe cCapacityDeformDependentPV(NativeCapacityDeformDependentPV* pWrappedObject) : base((NativeCapacityDeform*)pWrappedObject)
     {
     }



     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCapacityDeformDependentPV* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCapacityDeformDependentPV*)pWrappedObject;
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
