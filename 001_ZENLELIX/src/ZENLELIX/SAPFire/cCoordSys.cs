using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire {
    /// <summary>
    /// Cartesian coordinate system definition abstract class
    /// </summary>
    public abstract class cCoordSys : cTaggedObject
    {
        internal unsafe cCoordSys(CaltaZa.CoordSys* p) : base((ValueRecord88*)p) { }

        #region Finalization
        private void Clean() { }

        /// <summary>
        /// Overriden to perform cleanup
        /// </summary>
        /// <param name="disposing">true=Dispose() was called explicitly;false=Garbage Collection called Dispose()</param>
        protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing) {
            if (disposing) {
                try {
                    Clean();
                }
                finally {
                    base.Dispose(true);
                }
            }
            else
                base.Dispose(false);
        }

        #endregion

        #region overriden abstract methods

        protected unsafe CaltaZa.CoordSys* getCastObject() {
            return (CaltaZa.CoordSys*)getWrappedObject();
        }
        #endregion
    }
}
