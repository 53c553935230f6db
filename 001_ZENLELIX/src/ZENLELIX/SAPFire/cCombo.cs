/*
 * Wraps a native Combo pointer as a tagged object. The typed pointer is kept in this class's own
 * field, which the getWrappedObject and setWrappedObject overrides share.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cCombo : cTaggedObject {
        private unsafe global::CaltaZa.Combo* nativeObject;
        /// <summary>
        /// The pointer goes to cTaggedObject cast to ValueRecord88. This class's field is filled
        /// only through setWrappedObject.
        /// </summary>
        internal unsafe cCombo(global::CaltaZa.Combo* pNative) : 
                base(((global::ValueRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.Combo* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.Combo*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    // releaseManaged is empty here. The finally still hands off to
                    // cTaggedObject.Dispose(true).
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
