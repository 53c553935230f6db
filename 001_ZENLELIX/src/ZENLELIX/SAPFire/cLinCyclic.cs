/*
 * Abstract middle layer between cAnalysisCase and the cyclic cases, with no pointer field. Its
 * getCastObject reads through the subclass's getWrappedObject override.
 */
namespace ZENLELIX.SAPFire {
    
    
    public abstract class cLinCyclic : cAnalysisCase {
        internal unsafe cLinCyclic(global::CaltaZa.LinCyclic* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// For a cLinCyclicFreq instance, this yields the LinCyclicFreq pointer viewed as
        /// LinCyclic.
        /// </summary>
        protected unsafe global::CaltaZa.LinCyclic* getCastObject() {
            return ((global::CaltaZa.LinCyclic*)(this.getWrappedObject()));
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
