/*
 * Wraps a native axisymmetric solid through a raw pointer. The constructor passes the pointer to
 * the element base as an Element pointer, and the wrapped-object overrides keep it in a field of
 * its own Asolid type. Disposal runs the empty local cleanup before the base, and two read-only
 * properties return stored local axes and temperature material objects.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Axisymmetric solid element object
  /// </summary>
  public class cAsolid : cElement
  {
		#region Public Enumerations
		/// <summary>
		/// Values are explicit, so reordering the members keeps each integer code.
		/// </summary>
		public enum eTypeResponse
		{
			Stress11 = 0,
			Stress22 = 1,
			Stress33 = 2,
			Stress12 = 3,
			Stress13 = 4,
			Stress23 = 5
		}
		#endregion

		private cTemperatureMaterial m_oTemperatureMaterial;
        private cLocalAxes2D m_LocalAxes2D;

        /// <summary>
        /// The constructor does not assign this field; it holds only what setWrappedObject stores,
        /// and getWrappedObject and getCastObject read it back.
        /// </summary>
        private unsafe CaltaZa.Asolid* m_pObject;

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="pWrappedObject">Pointer to wrapped object.</param>
        public unsafe cAsolid(CaltaZa.Asolid* pWrappedObject)
            : base((CaltaZa.Element*)pWrappedObject)
        {}
        
        #region Finalization
        private void Clean()
        {}

		/// <summary>
		/// Overriden to perform cleanup
		/// </summary>
		/// <param name="disposing">true=Dispose() was called explicitedly;false=Garbage Collection called Dispose()</param>
		protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing) {
			// With disposing false only the base runs; the finally makes base cleanup happen even
			// if Clean throws.
			if (disposing) {
				try {
					Clean();
				}
				finally {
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
				return m_LocalAxes2D;
			}
		}

		public cTemperatureMaterial TemperatureMaterial
		{
			get
			{
				return m_oTemperatureMaterial;
			}
		}
		#endregion

        #region overriden abstract methods

		unsafe protected CaltaZa.Asolid* getCastObject()
        {
            return m_pObject;
        }

		protected override unsafe void* getWrappedObject()
        {
            return m_pObject;
        }

		protected override unsafe void setWrappedObject(void* pWrappedObject)
        {
            m_pObject = (CaltaZa.Asolid*)pWrappedObject;
        }
        
        #endregion
    }
}
