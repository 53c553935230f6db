/*
 * Wraps a native RecPropPipeVar object as a plain cObject and declares enums for interpolation
 * kind and length type. The typed pointer is held in this class's field.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropPipeVar : cObject {
        private unsafe global::CaltaZa.RecPropPipeVar* nativeObject;
        internal unsafe cRecPropPipeVar(global::CaltaZa.RecPropPipeVar* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Linear, Parabolic and Cubic are 1, 2 and 3. Since 0 is not a member, a
        /// default-initialized field holds no named value.
        /// </summary>
        public enum eTypeInterpolation {
            Linear = 1,
            
            Parabolic = 2,
            
            Cubic = 3,
        }
        
        public enum eTypeLength {
            /// <summary>
            /// Only 1 and 2 are defined, so any other number cast to this enum is not a named
            /// member.
            /// </summary>
            NonprismVar = 1,
            NonprismAbs = 2,
        }
        
        protected unsafe global::CaltaZa.RecPropPipeVar* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropPipeVar*)(pWrappedObject));
        }
        
        /// <summary>
        /// With disposing true, managed state is released and then cObject. With false, only
        /// cObject.Dispose(false) is called.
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
