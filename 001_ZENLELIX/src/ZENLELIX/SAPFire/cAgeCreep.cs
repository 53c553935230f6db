namespace ZENLELIX.SAPFire
{
  public class cAgeCreep : cObject
  {
     unsafe private NativeAgeCreep* cast;

     // ####################################################################################################
     // # PRIVATE
     // ####################################################################################################

     // ####################################################################################################
     // # PUBLIC
     // ####################################################################################################

     internal unsafe cAgeCreep(NativeAgeCreep* pWrappedObject) : base((NativeObject*)pWrappedObject)
     {
     }

     protected unsafe NativeAgeCreep* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeAgeCreep*)pWrappedObject;
     }

     // ####################################################################################################
     // # DISPOSAL
     // ####################################################################################################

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
