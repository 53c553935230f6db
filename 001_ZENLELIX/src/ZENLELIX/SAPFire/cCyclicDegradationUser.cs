using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Cyclic Degradation [User] Define
    /// </summary>
    public class cCyclicDegradationUser : cCyclicDegradation
    {
        private unsafe CaltaZa.CyclicDegradationUser* m_pWrappedObject;
        internal unsafe cCyclicDegradationUser(CaltaZa.CyclicDegradationUser* pWrappedObject) : base((CaltaZa.CyclicDegradation*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion
        #region Protected methods
        /// <summary>
        /// Get the wrapped object cast as a Go_cCyclicDegradationUser.
        /// </summary>
        /// <returns>The wrapped Go_cCyclicDegradationUser object.</returns>
        protected unsafe CaltaZa.CyclicDegradationUser* getCastObject()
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
            m_pWrappedObject = (CaltaZa.CyclicDegradationUser*)pWrappedObject;
        }
        #endregion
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
