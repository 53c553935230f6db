/*
 * Wraps a native RecPropMatAgeCebFip record under cRecPropMatAge and declares a three-member
 * steel-class enum. The typed pointer is held in this class's field and exposed through the
 * wrapped-object overrides.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cRecPropMatAgeCebFip : cRecPropMatAge {
        private unsafe global::CaltaZa.RecPropMatAgeCebFip* nativeObject;
        /// <summary>
        /// Passes the pointer to cRecPropMatAge cast to NativeRecord88, the type that base
        /// constructor takes.
        /// </summary>
        internal unsafe cRecPropMatAgeCebFip(global::CaltaZa.RecPropMatAgeCebFip* pNative) : 
                base(((global::NativeRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        public enum eClassSteel {
            /// <summary>
            /// Each value matches its member number, so Grade2 is stored as 2. The value 0, the
            /// default of an unset field, is not a defined member.
            /// </summary>
            Grade1 = 1,
            
            Grade2 = 2,
            
            Grade3 = 3,
        }
        
        protected unsafe global::CaltaZa.RecPropMatAgeCebFip* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.RecPropMatAgeCebFip*)(pWrappedObject));
        }
        
        /// <summary>
        /// With disposing true, managed state is released and then cRecPropMatAge. With false, only
        /// the base runs.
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
