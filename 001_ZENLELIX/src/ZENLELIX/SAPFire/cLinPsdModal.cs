/*
 * Wraps a native LinPsdModal pointer as a PSD case, a sibling of cLinPsdFreq. Its own typed field
 * is read by getCastObject and getWrappedObject.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinPsdModal : cLinPsd {
        private unsafe global::CaltaZa.LinPsdModal* nativeObject;
        internal unsafe cLinPsdModal(global::CaltaZa.LinPsdModal* pNative) : 
                base(((global::CaltaZa.LinPsd*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.LinPsdModal* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// Writes the field with an unchecked cast. A pointer of another native type would come
        /// back out under the LinPsdModal type.
        /// </summary>
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinPsdModal*)(pWrappedObject));
        }
        
        /// <summary>
        /// The false path skips releaseManaged and calls only cLinPsd.Dispose(false).
        /// </summary>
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
