/*
 * Wraps a native LinMultiStatic analysis case. The typed pointer is stored for getCastObject,
 * while the base classes see it first as AnalysisCase and then as ValueRecord88.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinMultiStatic : cAnalysisCase {
        private unsafe global::CaltaZa.LinMultiStatic* nativeObject;
        internal unsafe cLinMultiStatic(global::CaltaZa.LinMultiStatic* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.LinMultiStatic* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// This is the only writer of nativeObject in this class. Until it is called, the field
        /// keeps its default null pointer, and both readers return that.
        /// </summary>
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinMultiStatic*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            // With disposing true, managed state is released and then the base. With false, only
            // the base runs.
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
