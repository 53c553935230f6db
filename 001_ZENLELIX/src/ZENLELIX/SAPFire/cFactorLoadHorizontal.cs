using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Horizontal Load Factor
    /// </summary>
    public class cFactorLoadHorizontal : cObject
    {
        private unsafe CaltaZa.FactorLoadHorizontal* m_pWrappedObject;
        internal unsafe cFactorLoadHorizontal(CaltaZa.FactorLoadHorizontal* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_LoadFactorHorz.
        /// </summary>
        /// <returns>The wrapped GoSAP_LoadFactorHorz object.</returns>
        protected unsafe CaltaZa.FactorLoadHorizontal* getCastObject()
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
            m_pWrappedObject = (CaltaZa.FactorLoadHorizontal*)pWrappedObject;
        }

        /// <summary>
        /// Override to handle cleaning up of unmanaged resources.
        /// </summary>
        /// <param name="bDisposing">True if called from Dispose(), false if.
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
    }
}
