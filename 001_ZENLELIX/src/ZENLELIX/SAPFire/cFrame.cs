/*
 * Wraps a native frame element by raw pointer. The constructor gives the pointer to the element
 * base as an Element pointer, and the wrapped-object overrides keep it in its Frame type for
 * getCastObject. Four enums carry fixed integer codes for crack section, mirroring, end releases
 * and response components. Three read-only properties return stored local axes and material and
 * ambient temperature objects, and disposal runs the empty local cleanup before the base.
 */
using System.Drawing;
using System.Runtime.InteropServices;
using Color=System.Drawing.Color;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Frame element object.
    /// </summary>
    public class cFrame : cElement
    {
        #region Public Enumerations

        public enum eTypeCrackSec
        {
            None   = 0,
            Beam   = 1
        }
        
        /// <summary>
        /// MirrorBoth equals Mirror2 and Mirror3 combined bitwise: 1 | 2 = 3.
        /// </summary>
        public enum eTypeMirrored
        {
            MirrorNone = 0,
            Mirror2    = 1,
            Mirror3    = 2,
            MirrorBoth = 3
        }
        
        /// <summary>
        /// Both has the value of EndI | EndJ (1 | 2 = 3); None is 0, the value of an unset field of
        /// this type.
        /// </summary>
        public enum eTypeRelease
        {
            None = 0,
            EndI = 1,
            EndJ = 2,
            Both = 3
        }

        /// <summary>
        /// Codes run from 0 to 5 in fixed order: axial, the two shears, torsion, then the two
        /// bendings.
        /// </summary>
        public enum eTypeResponse
        {
            Axial    = 0,
            ShearY   = 1,
            ShearZ   = 2,
            Torsion  = 3,
            BendingY = 4,
            BendingZ = 5
        }

        #endregion

        private cTemperatureMaterial m_oTemperatureMaterial;
        private cTemperatureMaterial m_oTemperatureAmbient;

        private cLocalAxes2D m_oLocalAxes2D;
        
        /// <summary>
        /// Only setWrappedObject assigns this field; getWrappedObject returns it untyped and
        /// getCastObject returns it typed as Frame.
        /// </summary>
        private unsafe CaltaZa.Frame* m_pObject;

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="pWrappedObject">Pointer to wrapped object.</param>
        internal unsafe cFrame(CaltaZa.Frame* pWrappedObject)
          : base((CaltaZa.Element*)pWrappedObject)
        { }
    
        #region Finalization
        private void Clean()
        { }

        /// <summary>
        /// Overriden to perform cleanup
        /// </summary>
        /// <param name="disposing">true=Dispose() was called explicitedly;false=Garbage Collection called Dispose()</param>
        protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
        {
            // On the finalizer path, with disposing false, Clean is skipped and only the base
            // runs; the finally keeps base cleanup even if Clean throws.
            if (disposing)
            {
                try
                {
                    Clean();
                }
                finally
                {
                    base.Dispose(true);
                }
            }
            else
                base.Dispose(false);
        }

        #endregion

        #region Public Properties
        public cLocalAxes2D LocalAxes2D
        {
            get
            {
                return m_oLocalAxes2D;
            }
        }

        public cTemperatureMaterial TemperatureMaterial
        {
            get
            {
                return m_oTemperatureMaterial;
            }
        }

        public cTemperatureMaterial TemperatureAmbient
        {
            get
            {
                return m_oTemperatureAmbient;
            }
        }
        #endregion


        #region overriden abstract methods

        protected unsafe CaltaZa.Frame* getCastObject()
        {
            return m_pObject;
        }

        protected override unsafe void* getWrappedObject()
        {
            return m_pObject;
        }

        protected override unsafe void setWrappedObject(void* pWrappedObject)
        {
            m_pObject = (CaltaZa.Frame*)pWrappedObject;
        }
        #endregion
    }
}
