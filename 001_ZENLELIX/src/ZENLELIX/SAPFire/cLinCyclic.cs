namespace ZENLELIX.SAPFire {
    
    
    public abstract class cLinCyclic : cAnalysisCase {
        internal unsafe cLinCyclic(global::NativeLinCyclic* pNative) : 
                base(((global::NativeAnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeLinCyclic* getCastObject() {
            return ((global::NativeLinCyclic*)(this.getWrappedObject()));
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
