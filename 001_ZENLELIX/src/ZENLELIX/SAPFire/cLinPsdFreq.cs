namespace ZENLELIX.SAPFire {
    
    
    public class cLinPsdFreq : cLinPsd {
        private unsafe global::NativeLinPsdFreq* nativeObject;
        internal unsafe cLinPsdFreq(global::NativeLinPsdFreq* pNative) : 
                base(((global::NativeLinPsd*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeLinPsdFreq* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeLinPsdFreq*)(pWrappedObject));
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
