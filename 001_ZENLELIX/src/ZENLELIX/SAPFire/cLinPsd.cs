namespace ZENLELIX.SAPFire {
    
    
    public abstract class cLinPsd : cAnalysisCase {
        internal unsafe cLinPsd(global::NativeLinPsd* pNative) : 
                base(((global::NativeAnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeLinPsd* getCastObject() {
            return ((global::NativeLinPsd*)(this.getWrappedObject()));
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
