/*
 * Wraps a native RecPropMatHeat record under cRecPropMaterial. It stores the typed pointer that
 * getWrappedObject returns to the base classes.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatHeat : cRecPropMaterial {
        private unsafe global::CaltaZa.RecPropMatHeat* nativeObject;
        internal unsafe cRecPropMatHeat(global::CaltaZa.RecPropMatHeat* pNative) : 
                base(((global::NativeRecord32*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Returns the field directly. It is a null pointer until setWrappedObject has run.
        /// </summary>
        protected unsafe global::CaltaZa.RecPropMatHeat* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropMatHeat*)(pWrappedObject));
        }
        
        /// <summary>
        /// The disposing flag chooses the path: true also releases managed state, while false goes
        /// straight to the base.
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
