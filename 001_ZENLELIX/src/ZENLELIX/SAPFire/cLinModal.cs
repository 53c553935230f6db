/*
 * Wraps a native LinModal analysis case and declares two enums, one for mode type and one for
 * automatic eigen shift. It also has the usual typed pointer field and wrapped-object overrides.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinModal : cAnalysisCase {
        private unsafe global::CaltaZa.LinModal* nativeObject;
        internal unsafe cLinModal(global::CaltaZa.LinModal* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        public enum eTypeMode {
            /// <summary>
            /// Explicit values: Eigen is 1001 and Ritz is 1002, so a stored 1002 maps back to Ritz
            /// regardless of declaration order.
            /// </summary>
            Eigen = 1001,
            
            Ritz = 1002,
        }
        
        public enum eTypeAutoShiftEigen {
            /// <summary>
            /// None is 0, which is also the default of an unset eTypeAutoShiftEigen. PosNeg jumps
            /// to 3, with no members for 1 or 2.
            /// </summary>
            None = 0,
            
            PosNeg = 3,
        }
        
        protected unsafe global::CaltaZa.LinModal* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinModal*)(pWrappedObject));
        }
        
        /// <summary>
        /// Same two-path dispose as the rest of the hierarchy, chaining to cAnalysisCase.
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
