using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Directional Membrane-Bending Shell Section Layering Data
    /// </summary>
    public class cLayerShellDirectional : cLayerShell
    {
        private unsafe CaltaZa.LayerShellDirectional* m_pWrappedObject;
        internal unsafe cLayerShellDirectional(CaltaZa.LayerShellDirectional* pWrappedObject) : base((CaltaZa.LayerShell*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion


        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cLayerDirc.
        /// </summary>
        /// <returns>The wrapped GoSAP_cLayerDirc object.</returns>
        protected unsafe CaltaZa.LayerShellDirectional* getCastObject()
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
            m_pWrappedObject = (CaltaZa.LayerShellDirectional*)pWrappedObject;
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
