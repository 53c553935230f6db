namespace ZENLELIX.SAPFire {
    
    
    public class cTemperatureMaterial : cObject {
        private unsafe global::NativeTemperatureMaterial* nativeObject;
        internal unsafe cTemperatureMaterial(global::NativeTemperatureMaterial* pNative) : 
                base(((global::NativeObject*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeTemperatureMaterial* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeTemperatureMaterial*)(pWrappedObject));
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
