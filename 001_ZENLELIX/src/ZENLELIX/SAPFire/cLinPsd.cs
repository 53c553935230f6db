/*
 * Abstract base for the PSD analysis cases, adding no field. It reaches the native pointer through
 * whichever subclass overrides getWrappedObject.
 */
namespace ZENLELIX.SAPFire {
    
    
    public abstract class cLinPsd : cAnalysisCase {
        internal unsafe cLinPsd(global::CaltaZa.LinPsd* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Returns the pointer stored by cLinPsdFreq or cLinPsdModal, viewed as LinPsd, depending
        /// on the runtime type.
        /// </summary>
        protected unsafe global::CaltaZa.LinPsd* getCastObject() {
            return ((global::CaltaZa.LinPsd*)(this.getWrappedObject()));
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
