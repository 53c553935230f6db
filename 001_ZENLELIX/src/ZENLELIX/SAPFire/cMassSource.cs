using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Mass Source
    /// </summary>
    public class cMassSource : cTaggedObject
    {
        private unsafe CaltaZa.MassSource* m_pWrappedObject;
        internal unsafe cMassSource(CaltaZa.MassSource* pWrappedObject) : base((ValueRecord88*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion
        /// Direction of Masses Considered by Mass Source
        public enum eDirection : int
        {
            Default = 0,
            VerticalOnly = 1,
            LateralOnly = 2,
            All = 3
        }

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cMassSource.
        /// </summary>
        /// <returns>The wrapped GoSAP_cMassSource object.</returns>
        protected unsafe CaltaZa.MassSource* getCastObject()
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
            m_pWrappedObject = (CaltaZa.MassSource*)pWrappedObject;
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
