/*
 * Wraps a native RecPropMatStressStrain record under cRecPropMaterial. It exposes a cached
 * cCurveMaterial through a read-only property and declares a six-member component enum, while the
 * typed pointer lives in this class's field.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatStressStrain : cRecPropMaterial {
        /// <summary>
        /// Backing field for CurveMaterial. The property returns it as stored and does not consult
        /// the native record.
        /// </summary>
        private cCurveMaterial curveMaterial;
        private unsafe global::CaltaZa.RecPropMatStressStrain* nativeObject;
        internal unsafe cRecPropMatStressStrain(global::CaltaZa.RecPropMatStressStrain* pNative) : 
                base(((global::NativeRecord32*)(pNative))) {
        }
        
        /// <summary>
        /// Getter only, so callers cannot replace the curve through this property.
        /// </summary>
        public cCurveMaterial CurveMaterial {
            get {
                return this.curveMaterial;
            }
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.RecPropMatStressStrain* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropMatStressStrain*)(pWrappedObject));
        }
        
        /// <summary>
        /// On the true path, managed state is released first (the curve field is not touched), then
        /// the base in finally.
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
        
        /// <summary>
        /// S11, S22 and S33 take 1 to 3, and the mixed-index pairs S12, S13 and S23 take 4 to 6, so
        /// numeric order matches declaration order.
        /// </summary>
        public enum eComponent {
            S11 = 1,
            
            S22 = 2,
            
            S33 = 3,
            
            S12 = 4,
            
            S13 = 5,
            
            S23 = 6,
        }
    }
}
