/*
 * Wraps a native VehicleLoadAxle object as a cObject and declares managed fields for two width
 * profiles and a load unit. The typed pointer is kept in a field behind the wrapped-object
 * overrides.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cVehicleLoadAxle : cObject {
        /// <summary>
        /// Managed wrappers kept beside the native pointer. Dispose leaves them as they are.
        /// </summary>
        private cVehicleWidthProfile firstWidthProfile;
        private cVehicleWidthProfile secondWidthProfile;
        private cVehicleLoadUnit loadUnit;
        private unsafe global::CaltaZa.VehicleLoadAxle* nativeObject;
        internal unsafe cVehicleLoadAxle(global::CaltaZa.VehicleLoadAxle* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Returns the field directly, which is a null pointer until setWrappedObject has run.
        /// </summary>
        protected unsafe global::CaltaZa.VehicleLoadAxle* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.VehicleLoadAxle*)(pWrappedObject));
        }
        
        /// <summary>
        /// Inherited cleanup runs in finally on the disposing path.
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
