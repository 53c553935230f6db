namespace ZENLELIX.SAPFire {
    
    
    public class cNonlinDynamic : cAnalysisCase {
        private unsafe global::NativeNonlinDynamic* nativeObject;
        internal unsafe cNonlinDynamic(global::NativeNonlinDynamic* pNative) : 
                base(((global::NativeAnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeNonlinDynamic* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeNonlinDynamic*)(pWrappedObject));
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
