namespace ZENLELIX.SAPFire {
    
    
    public class cLinCyclicFreq : cLinCyclic {
        private unsafe global::NativeLinCyclicFreq* nativeObject;
        internal unsafe cLinCyclicFreq(global::NativeLinCyclicFreq* pNative) : 
                base(((global::NativeLinCyclic*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeLinCyclicFreq* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeLinCyclicFreq*)(pWrappedObject));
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
