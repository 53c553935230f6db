/*
 * Wraps a native RecPropMatNonlinDruckPrag record under cRecPropMatNonlin. Its typed pointer field
 * is shared by getCastObject, getWrappedObject and setWrappedObject.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatNonlinDruckPrag : cRecPropMatNonlin {
        private unsafe global::CaltaZa.RecPropMatNonlinDruckPrag* nativeObject;
        /// <summary>
        /// Cast to NativeRecord40 for the base constructor, the same type its sibling nonlinear
        /// models pass.
        /// </summary>
        internal unsafe cRecPropMatNonlinDruckPrag(global::CaltaZa.RecPropMatNonlinDruckPrag* pNative) : 
                base(((global::NativeRecord40*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.RecPropMatNonlinDruckPrag* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        /// <summary>
        /// The sole writer of nativeObject in this class. It casts without checking the pointer's
        /// real type.
        /// </summary>
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropMatNonlinDruckPrag*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            // With true, releaseManaged runs and then the base. With false, only the base runs.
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
