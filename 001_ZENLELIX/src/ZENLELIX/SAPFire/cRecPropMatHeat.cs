namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatHeat : cRecPropMaterial {
        private unsafe global::NativeRecPropMatHeat* nativeObject;
        internal unsafe cRecPropMatHeat(global::NativeRecPropMatHeat* pNative) : 
                base(((global::NativeRecord32*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeRecPropMatHeat* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return ((void*)(this.nativeObject));
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::NativeRecPropMatHeat*)(pWrappedObject));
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
