using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// General Displacement convergence load.
    /// </summary>
    public class cGenDisp : cObject
    {
        private unsafe CaltaZa.GenDisp* m_pWrappedObject;
        internal unsafe cGenDisp(CaltaZa.GenDisp* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        public enum eTypeDof : int
        {
            U1 = 1,
            U2 = 2,
            U3 = 3,
            R1 = 4,
            R2 = 5,
            R3 = 6
        }

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cGenDisp.
        /// </summary>
        /// <returns>The wrapped GoSAP_cGenDisp object.</returns>
        protected unsafe CaltaZa.GenDisp* getCastObject()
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
            m_pWrappedObject = (CaltaZa.GenDisp*)pWrappedObject;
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
                    NotOverloaded();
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
