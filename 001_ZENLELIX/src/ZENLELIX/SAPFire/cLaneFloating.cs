using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Floating Lane Force Computation Control
    /// </summary>
    public class cLaneFloating : cObject
    {
        private unsafe CaltaZa.LaneFloating* m_pWrappedObject;
        internal unsafe cLaneFloating(CaltaZa.LaneFloating* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Lane Forces Generation Type As User of Default
        /// </summary>
        public enum eTypeStation : int
        {
            Default = 0,
            User = 1
        }

        /// <summary>
        /// Get the wrapped object cast as an goSAP_cLaneFloating.
        /// </summary>
        /// <returns>The wrapped goSAP_cLaneFloating object.</returns>
        protected unsafe CaltaZa.LaneFloating* getCastObject()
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
            m_pWrappedObject = (CaltaZa.LaneFloating*)pWrappedObject;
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
