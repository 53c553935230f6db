/*
 * Abstract managed wrapper over a native analysis-case record. It adds a status enum and an
 * AnalysisCase-typed view of the pointer that each concrete subclass stores.
 */
namespace ZENLELIX.SAPFire {
    
    
    public abstract class cAnalysisCase : cTaggedObject {
        internal unsafe cAnalysisCase(global::CaltaZa.AnalysisCase* pNative) : 
                base(((global::ValueRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        public enum eStatus {
            /// <summary>
            /// Members carry explicit values. Keep them when adding or reordering members so that
            /// stored or compared numbers keep their meaning.
            /// </summary>
            NotDefined = 10001,
            
            NotRun = 10002,
            
            CouldNotStart = 10003,
            
            NotComplete = 10004,
            
            Complete = 10005,
        }
        
        /// <summary>
        /// Casts whatever the concrete subclass's getWrappedObject override returns, so the result
        /// is only as AnalysisCase-shaped as the pointer that subclass keeps.
        /// </summary>
        protected unsafe global::CaltaZa.AnalysisCase* getCastObject() {
            return ((global::CaltaZa.AnalysisCase*)(this.getWrappedObject()));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    // base.Dispose runs in finally so inherited cleanup still happens if
                    // releaseManaged throws.
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
