namespace ZENLELIX.SAPFire {
    
    
    public abstract class cConstraint : cTaggedObject {
        internal unsafe cConstraint(global::NativeConstraint* pNative) : 
                base(((global::ValueRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::NativeConstraint* getCastObject() {
            return ((global::NativeConstraint*)(this.getWrappedObject()));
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
