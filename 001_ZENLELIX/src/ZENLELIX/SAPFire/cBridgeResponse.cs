namespace ZENLELIX.SAPFire {
    
    
    public class cBridgeResponse : cObject {
        private unsafe global::NativeBridgeResponse* nativeObject;
        internal unsafe cBridgeResponse(global::NativeBridgeResponse* pNative) : 
                base(((global::NativeObject*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeBridgeResponse* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeBridgeResponse*)(pWrappedObject));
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
