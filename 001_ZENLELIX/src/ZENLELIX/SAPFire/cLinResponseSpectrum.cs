/*
 * Wraps a native LinResponseSpectrum analysis case and declares enums for the directional and
 * modal combination choices. It also carries the typed pointer field and wrapped-object overrides
 * common to the hierarchy.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cLinResponseSpectrum : cAnalysisCase {
        private unsafe global::CaltaZa.LinResponseSpectrum* nativeObject;
        internal unsafe cLinResponseSpectrum(global::CaltaZa.LinResponseSpectrum* pNative) : 
                base(((global::CaltaZa.AnalysisCase*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        /// <summary>
        /// Values run from 5801 to 5803 in declaration order. Both enums have members named Srss
        /// and Abs, but their numbers differ. Casting this Srss (5801) to eTypeCombMode gives an
        /// undefined value, not that enum's Srss (5702).
        /// </summary>
        public enum eTypeCombDir {
            Srss = 5801,
            
            Abs = 5802,
            
            SrssFact = 5803,
        }
        
        public enum eTypeCombMode {
            /// <summary>
            /// Six contiguous members numbered 5701 to 5706, so a range check over 5701 to 5706
            /// covers exactly the defined values.
            /// </summary>
            Cqc = 5701,
            
            Srss = 5702,
            
            Abs = 5703,
            
            Gmc = 5704,
            
            Nrc10 = 5705,
            
            NrcDS = 5706,
        }
        
        protected unsafe global::CaltaZa.LinResponseSpectrum* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.LinResponseSpectrum*)(pWrappedObject));
        }
        
        /// <summary>
        /// With disposing true, managed state is released and then the base, in finally. With
        /// false, only cAnalysisCase.Dispose(false) is called.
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
