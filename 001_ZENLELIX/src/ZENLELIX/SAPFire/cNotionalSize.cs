using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Base Class for Notional Size Control
    /// </summary>
    public abstract class cNotionalSize : cObject
    {
        internal unsafe cNotionalSize(CaltaZa.NotionalSize* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion
        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cNotionalSize.
        /// </summary>
        /// <returns>The wrapped GoSAP_cNotionalSize object.</returns>
        protected unsafe CaltaZa.NotionalSize* getCastObject()
        {
            return (CaltaZa.NotionalSize*)getWrappedObject();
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

    /// <summary>
    /// Automatic Notional Size Method
    /// </summary>
    public class cNotionalSizeAuto : cNotionalSize
    {
        private unsafe CaltaZa.NotionalSizeAuto* m_pWrappedObject;
        internal unsafe cNotionalSizeAuto(CaltaZa.NotionalSizeAuto* pWrappedObject) : base((CaltaZa.NotionalSize*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cNotionalSizeAuto.
        /// </summary>
        /// <returns>The wrapped GoSAP_cNotionalSizeAuto object.</returns>
        protected unsafe new CaltaZa.NotionalSizeAuto* getCastObject()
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
            m_pWrappedObject = (CaltaZa.NotionalSizeAuto*)pWrappedObject;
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
