/*
 * Concrete analysis-case wrapper for a native LinMovingLoad pointer. The pointer is held in a
 * typed field that the getWrappedObject and setWrappedObject overrides read and write.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinMovingLoad : cAnalysisCase {
        private unsafe global::CaltaZa.LinMovingLoad* nativeObject;
        internal unsafe cLinMovingLoad(global::CaltaZa.LinMovingLoad* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Hides cAnalysisCase.getCastObject. Through a cAnalysisCase reference, the base version
        /// answers instead and returns the AnalysisCase type.
        /// </summary>
        protected unsafe global::CaltaZa.LinMovingLoad* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinMovingLoad*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    // Runs even if releaseManaged throws, so the base is always reached on the
                    // disposing path.
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
