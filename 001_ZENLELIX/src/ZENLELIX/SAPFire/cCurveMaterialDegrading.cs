namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialDegrading : cCurveMaterial
  {
     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     unsafe private NativeCurveMaterialDegrading* cast;

     // ***********************************************************************
     // * PUBLIC
     // ***********************************************************************

     public enum eTypeStrainSF
     {
        None,
        Yield
     }

     unsafe internal cCurveMaterialDegrading(NativeCurveMaterialDegrading* pWrappedObject) : base((CurveMaterialNative*)pWrappedObject)
     {
     }

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected unsafe NativeCurveMaterialDegrading* getCastObject() { return cast; }

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCurveMaterialDegrading*)pWrappedObject;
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
