/*
 * Wraps a native VehicleLoadConcFloating object as a cObject. It holds a managed width-profile
 * field, a three-member eTypeConcFloating enum and the typed pointer behind the wrapped-object
 * overrides.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cVehicleLoadConcFloating : cObject {
        /// <summary>
        /// Managed wrapper held beside the native pointer. Dispose does not release it.
        /// </summary>
        private cVehicleWidthProfile widthProfile;
        private unsafe global::CaltaZa.VehicleLoadConcFloating* nativeObject;
        internal unsafe cVehicleLoadConcFloating(global::CaltaZa.VehicleLoadConcFloating* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        public enum eTypeConcFloating {
            /// <summary>
            /// All is 1, SuperMoment is 2 and AllButSuperMoment is 3. No member is 0, the default
            /// value.
            /// </summary>
            All = 1,
            
            SuperMoment = 2,
            
            AllButSuperMoment = 3,
        }
        
        protected unsafe global::CaltaZa.VehicleLoadConcFloating* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.VehicleLoadConcFloating*)(pWrappedObject));
        }
        
        /// <summary>
        /// With true, managed state is released and then cObject. With false, only cObject runs.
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
