using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Element load of type dispatch velocity
    /// </summary>
    public class cElemloadVelo : cElemload
    {
        private unsafe CaltaZa.ElemloadVelo* m_pWrappedObject;
        internal unsafe cElemloadVelo(CaltaZa.ElemloadVelo* pWrappedObject) : base((NativeLongBlock32*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Frame Local 1,2,3 and Fixed X,Y,Z Element Load Component Type
        /// </summary>
        public enum eComponent : int
        {
            LocalF1 = 11,
            LocalF2 = 12,
            LocalF3 = 13,
            LocalM1 = 14,
            LocalM2 = 15,
            LocalM3 = 16,
            FixedFX = 21,
            FixedFY = 22,
            FixedFZ = 23,
            FixedMX = 24,
            FixedMY = 25,
            FixedMZ = 26
        }
        /// <summary>
        /// Dispatch Type as Ground or From Another Element
        /// </summary>
        public enum eTypeLoadVelo
        {
            Ground = 1,
            AtAdd = 2,
            InitMove = 3
        }

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cElemloadVelo.
        /// </summary>
        /// <returns>The wrapped GoSAP_cElemloadVelo object.</returns>
        protected unsafe CaltaZa.ElemloadVelo* getCastObject()
        {
            return m_pWrappedObject;
        }
        /// <summary>
        /// Override to get the wrapped object.
        /// </summary>
        /// <returns>The wrapped object.</returns>
        protected override unsafe void* getWrappedObject()
        {
            return m_pWrappedObject;
        }
        /// <summary>
        /// Override to set the wrapped object.
        /// </summary>
        /// <param name="pWrappedObject">The object to be wrapped.</param>
        protected override unsafe void setWrappedObject(void* pWrappedObject)
        {
            m_pWrappedObject = (CaltaZa.ElemloadVelo*)pWrappedObject;
        }
        #region IDisposable Implementation
        /// <summary>
        /// Override to handle cleaning up of unmanaged resources.
        /// </summary>
        /// <param name="bDisposing">True if called from Dispose(), false if
        /// called from the destructor.</param>
        protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool bDisposing)
        {
            if (bDisposing)
            {
                try
                {
                }
                finally
                {
                    //Call the base class
                    base.Dispose(true);
                }
            }
            else
            {
                base.Dispose(false);
            }
        }
        #endregion
    }
}
