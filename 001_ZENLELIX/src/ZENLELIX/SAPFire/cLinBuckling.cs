namespace ZENLELIX.SAPFire {
    
    
    public class cLinBuckling : cAnalysisCase {
        private unsafe global::NativeLinBuckling* nativeObject;
        internal unsafe cLinBuckling(global::NativeLinBuckling* pNative) : 
                base(((global::NativeAnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeLinBuckling* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeLinBuckling*)(pWrappedObject));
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
