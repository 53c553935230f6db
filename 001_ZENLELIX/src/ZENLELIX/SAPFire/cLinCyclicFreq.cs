/*
 * Concrete cyclic-case wrapper over a native LinCyclicFreq pointer, passed up through cLinCyclic
 * and cAnalysisCase to cTaggedObject. The typed pointer is kept here and surfaced through the
 * wrapped-object overrides.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinCyclicFreq : cLinCyclic {
        private unsafe global::CaltaZa.LinCyclicFreq* nativeObject;
        internal unsafe cLinCyclicFreq(global::CaltaZa.LinCyclicFreq* pNative) : 
                base(((global::CaltaZa.LinCyclic*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Hides cLinCyclic.getCastObject. Calls made through a cLinCyclic reference get the
        /// LinCyclic-typed version instead.
        /// </summary>
        protected unsafe global::CaltaZa.LinCyclicFreq* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinCyclicFreq*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    // Chains to cLinCyclic.Dispose(true), which in turn reaches cAnalysisCase.
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
