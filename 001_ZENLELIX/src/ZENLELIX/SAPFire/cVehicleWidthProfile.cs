/*
 * Wraps a native VehicleWidthProfile object as a cObject. cVehicleLoadAxle holds two of these and
 * cVehicleLoadConcFloating holds one, each as a managed field.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cVehicleWidthProfile : cObject {
        private unsafe global::CaltaZa.VehicleWidthProfile* nativeObject;
        internal unsafe cVehicleWidthProfile(global::CaltaZa.VehicleWidthProfile* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.VehicleWidthProfile* getCastObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// Every getWrappedObject caller, cObject included, receives this stored field, so it has
        /// to stay the VehicleWidthProfile address.
        /// </summary>
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.VehicleWidthProfile*)(pWrappedObject));
        }
        
        /// <summary>
        /// With disposing true, releaseManaged runs and then cObject in finally. With false, only
        /// cObject runs.
        /// </summary>
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
