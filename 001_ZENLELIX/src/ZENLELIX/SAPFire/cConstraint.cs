/*
 * Abstract tagged-object base for native constraints. It holds no pointer field of its own and
 * exposes a Constraint-typed view of whatever its subclass stores.
 */
namespace ZENLELIX.SAPFire {
    
    
    public abstract class cConstraint : cTaggedObject {
        internal unsafe cConstraint(global::CaltaZa.Constraint* pNative) : 
                base(((global::ValueRecord88*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Dispatches to the subclass's getWrappedObject override. For a cConstraintEqual, for
        /// example, it yields that class's ConstraintEqual pointer viewed as Constraint.
        /// </summary>
        protected unsafe global::CaltaZa.Constraint* getCastObject() {
            return ((global::CaltaZa.Constraint*)(this.getWrappedObject()));
        }
        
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
