/*
 * Wraps a native VehicleLoadUnit object as a cObject; cVehicleLoadAxle keeps this type as its
 * loadUnit field. The typed pointer sits in this class's own field.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cVehicleLoadUnit : cObject {
        private unsafe global::CaltaZa.VehicleLoadUnit* nativeObject;
        internal unsafe cVehicleLoadUnit(global::CaltaZa.VehicleLoadUnit* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.VehicleLoadUnit* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// Unchecked cast. getCastObject returns whatever was stored here, typed as
        /// VehicleLoadUnit.
        /// </summary>
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.VehicleLoadUnit*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    // Runs cObject.Dispose(true) even if releaseManaged throws.
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
