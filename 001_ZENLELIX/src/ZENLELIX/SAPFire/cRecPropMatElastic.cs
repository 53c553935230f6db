namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatElastic : cRecPropMaterial {
        private unsafe global::NativeRecPropMatElastic* nativeObject;
        internal unsafe cRecPropMatElastic(global::NativeRecPropMatElastic* pNative) : 
                base(((global::NativeRecord32*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeRecPropMatElastic* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeRecPropMatElastic*)(pWrappedObject));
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
