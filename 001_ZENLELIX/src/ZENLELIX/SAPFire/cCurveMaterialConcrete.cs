namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialConcrete : cCurveMaterial
  {
     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     unsafe private NativeCurveMaterialConcrete* cast;

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     unsafe internal cCurveMaterialConcrete(NativeCurveMaterialConcrete* pWrappedObject) : base((CurveMaterialNative*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe NativeCurveMaterialConcrete* getCastObject()
     {
        return this.cast;
     }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCurveMaterialConcrete*)pWrappedObject;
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
