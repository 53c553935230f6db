/*
 * Concrete constraint wrapper for a native ConstraintGeneral pointer. It stores the typed pointer
 * in its own field and passes it, cast to Constraint, up the constructor chain.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cConstraintGeneral : cConstraint {
        /// <summary>
        /// Read by getCastObject and getWrappedObject and written only by setWrappedObject, so all
        /// three see the same pointer.
        /// </summary>
        private unsafe global::CaltaZa.ConstraintGeneral* nativeObject;
        internal unsafe cConstraintGeneral(global::CaltaZa.ConstraintGeneral* pNative) : 
                base(((global::CaltaZa.Constraint*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        protected unsafe global::CaltaZa.ConstraintGeneral* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.ConstraintGeneral*)(pWrappedObject));
        }
        
        /// <summary>
        /// With disposing true, managed state (nothing here) is released and then the base. With
        /// false, the call goes straight to cConstraint.Dispose(false).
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
