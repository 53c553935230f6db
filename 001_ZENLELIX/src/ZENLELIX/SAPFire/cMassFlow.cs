using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Base Class for Joint/Area Mass Flow
    /// </summary>
    public abstract class cMassFlow : cObject
    {
        internal unsafe cMassFlow(CaltaZa.MassFlow* pWrappedObject) : base((CaltaZa.Object*)pWrappedObject) { }
        #region Private Methods
        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cMassFlow.
        /// </summary>
        /// <returns>The wrapped GoSAP_cMassFlow object.</returns>
        protected unsafe CaltaZa.MassFlow* getCastObject()
        {
            return (CaltaZa.MassFlow*)getWrappedObject();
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
    /// Mass Flow for a Joint.
    /// </summary>
    public class cMassFlowJoint : cMassFlow
    {
        private unsafe CaltaZa.MassFlowJoint* m_pWrappedObject;
        internal unsafe cMassFlowJoint(CaltaZa.MassFlowJoint* pWrappedObject) : base((CaltaZa.MassFlow*)pWrappedObject) { }
        #region Private Methods

        private void NotOverloaded() { }
        #endregion

        /// <summary>
        /// Get the wrapped object cast as an GoSAP_cMassFlowJoint.
        /// </summary>
        /// <returns>The wrapped GoSAP_cMassFlowJoint object.</returns>
        protected unsafe new CaltaZa.MassFlowJoint* getCastObject()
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
            m_pWrappedObject = (CaltaZa.MassFlowJoint*)pWrappedObject;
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
