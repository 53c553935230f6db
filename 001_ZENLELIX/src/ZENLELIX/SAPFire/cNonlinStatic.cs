namespace ZENLELIX.SAPFire {
    
    
    public class cNonlinStatic : cAnalysisCase {
        private unsafe global::NativeNonlinStatic* nativeObject;
        internal unsafe cNonlinStatic(global::NativeNonlinStatic* pNative) : 
                base(((global::NativeAnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeNonlinStatic* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeNonlinStatic*)(pWrappedObject));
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
