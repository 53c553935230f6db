namespace ZENLELIX.SAPFire
{
  public class cCurveMaterialBRBHardening : cCurveMaterial
  {
     // ***************************************************************************
     // * PRIVATE
     // ***************************************************************************

     unsafe private NativeCurveMaterialBRBHardening* cast;

     // ***************************************************************************
     // * PUBLIC
     // ***************************************************************************

     public enum eTypeStrainSF
     {
        None,
        Yield
     }

     unsafe internal cCurveMaterialBRBHardening(NativeCurveMaterialBRBHardening* pWrappedObject) : base((CurveMaterialNative*)pWrappedObject)
     {
     }


     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe NativeCurveMaterialBRBHardening* getCastObject() { return cast; }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected unsafe override void* getWrappedObject()
     {
        return this.cast;
     }

     protected unsafe override void setWrappedObject(void* pWrappedObject)
     {
        this.cast = (NativeCurveMaterialBRBHardening*)pWrappedObject;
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
