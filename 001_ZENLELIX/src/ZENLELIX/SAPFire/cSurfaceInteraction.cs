/*
 * Wraps a native SurfaceInteraction object as a cObject and declares a facet-placement enum. The
 * typed pointer is kept in a field that the wrapped-object overrides share.
 */
namespace ZENLELIX.SAPFire {
    
    
    public class cSurfaceInteraction : cObject {
        private unsafe global::CaltaZa.SurfaceInteraction* nativeObject;
        internal unsafe cSurfaceInteraction(global::CaltaZa.SurfaceInteraction* pNative) : 
                base(((global::CaltaZa.Object*)(pNative))) {
        }
        
        private void releaseManaged() {
        }
        
        public enum eTypeFacets {
            /// <summary>
            /// AtPointsAndLines equals AtPoints | AtLines numerically (1 | 2 = 3), though the enum
            /// carries no Flags attribute.
            /// </summary>
            AtPoints = 1,
            
            AtLines = 2,
            
            AtPointsAndLines = 3,
        }
        
        protected unsafe global::CaltaZa.SurfaceInteraction* getCastObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void* getWrappedObject() {
            return this.nativeObject;
        }
        
        protected override unsafe void setWrappedObject(void* pWrappedObject) {
            this.nativeObject = ((global::CaltaZa.SurfaceInteraction*)(pWrappedObject));
        }
        
        /// <summary>
        /// The base dispose sits in finally, so it runs even if releaseManaged throws.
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
