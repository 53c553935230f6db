/*
 * Concrete cyclic-case wrapper over a native LinCyclicModal pointer, a sibling of cLinCyclicFreq.
 * Its own typed field sits behind getWrappedObject and setWrappedObject.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinCyclicModal : cLinCyclic {
        private unsafe global::CaltaZa.LinCyclicModal* nativeObject;
        internal unsafe cLinCyclicModal(global::CaltaZa.LinCyclicModal* pNative) : 
                base(((global::CaltaZa.LinCyclic*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.LinCyclicModal* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// The cast accepts any pointer, so the caller must pass a LinCyclicModal object, because
        /// getCastObject hands it back under that type.
        /// </summary>
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinCyclicModal*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            // The true path runs releaseManaged and then, in finally, the base. The false path
            // skips straight to the base.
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
