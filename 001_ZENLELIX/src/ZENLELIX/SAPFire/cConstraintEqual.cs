/*
 * Concrete constraint wrapper around a native ConstraintEqual pointer. The pointer flows up
 * through cConstraint to cTaggedObject, while the typed copy sits in this class's field for
 * getCastObject.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cConstraintEqual : cConstraint {
        private unsafe global::CaltaZa.ConstraintEqual* nativeObject;
        internal unsafe cConstraintEqual(global::CaltaZa.ConstraintEqual* pNative) : 
                base(((global::CaltaZa.Constraint*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Hides cConstraint.getCastObject rather than overriding it. Which version runs depends on
        /// the static type of the reference it is called through.
        /// </summary>
        protected unsafe global::CaltaZa.ConstraintEqual* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.ConstraintEqual*)(pWrappedObject));
        }
        
        protected override void Dispose([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing) {
            if ((disposing == true)) {
                try {
                    // The finally always follows this with cConstraint.Dispose(true), even if this
                    // call throws.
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
