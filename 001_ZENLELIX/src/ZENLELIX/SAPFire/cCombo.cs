namespace ZENLELIX.SAPFire {
    
    
    public class cCombo : cTaggedObject {
        private unsafe global::NativeCombo* nativeObject;
        internal unsafe cCombo(global::NativeCombo* pNative) : 
                base(((global::ValueRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeCombo* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeCombo*)(pWrappedObject));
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
