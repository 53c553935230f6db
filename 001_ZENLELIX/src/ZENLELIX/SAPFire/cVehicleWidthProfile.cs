namespace ZENLELIX.SAPFire {
    
    
    public class cVehicleWidthProfile : cObject {
        private unsafe global::NativeVehicleWidthProfile* nativeObject;
        internal unsafe cVehicleWidthProfile(global::NativeVehicleWidthProfile* pNative) : 
                base(((global::NativeObject*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeVehicleWidthProfile* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeVehicleWidthProfile*)(pWrappedObject));
        }
        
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
