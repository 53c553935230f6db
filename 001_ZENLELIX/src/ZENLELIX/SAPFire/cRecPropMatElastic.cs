/*
 * Wraps a native RecPropMatElastic record as a cRecPropMaterial. The typed pointer is kept in a
 * field that getCastObject and the wrapped-object overrides share.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatElastic : cRecPropMaterial {
        private unsafe global::CaltaZa.RecPropMatElastic* nativeObject;
        /// <summary>
        /// The base receives the pointer as NativeRecord32. This class reads its own typed copy
        /// instead of casting back.
        /// </summary>
        internal unsafe cRecPropMatElastic(global::CaltaZa.RecPropMatElastic* pNative) : 
                base(((global::NativeRecord32*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.RecPropMatElastic* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropMatElastic*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    this.releaseManaged();
                }
                finally {
                    // Hands off to cRecPropMaterial.Dispose(true) even if releaseManaged throws.
                    base.Dispose(true);
                }
            }
            else {
                base.Dispose(false);
            }
        }
    }
}
