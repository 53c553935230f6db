namespace ZENLELIX.SAPFire
{
	/// <summary>
	/// Exception from surface facet
	/// </summary>
	public partial class cFacetException : cException
	{
		#region FIELDS
		/// <summary>
		/// Field that represents type of exception from surface facet
		/// </summary>
		private eType type;

		/// <summary>
		/// Messages for each type of exception from surface facet
		/// </summary>
		private readonly static string[] messages = new string[] { 
				"Minor non-convexity", 
				"Major non-convexity", 
				"Other error occured" 
			};
		#endregion

		#region PROPERTIES
		/// <summary>
		/// Property that represents type of exception from surface facet
		/// </summary>
		public eType Type { get { return this.type; } }
		#endregion

		/// <summary>
		/// Type of exception occured in surface facet
		/// </summary>
		public enum eType
		{
			/// <summary>
			/// Minor error in surface facet convexity
			/// </summary>
			PmmSurfaceConcave,
			/// <summary>
			/// Major error in surface facet convexity
			/// </summary>
			PmmSurfaceInvert,
			/// <summary>
			/// Some other error occured in surface facet
			/// </summary>
			PmmSurfaceOther
		}

		#region CREATE
		/// <summary>
		/// Internal method for creating new instance of this class
		/// </summary>
		/// <param name="kResult">Internal method result</param>
		/// <returns>New instance of class ZENLELIX.SAPFire.cFacetException</returns>
		internal static cFacetException FromErrorCode (int kResult)
		{
			if (kResult == cConstant.ErrorFacetPmmSurfConcave)
				return new cFacetException (eType.PmmSurfaceConcave);
			else if (kResult == cConstant.ErrorFacetPmmSurfInvert)
				return new cFacetException (eType.PmmSurfaceInvert);
			else
				return new cFacetException (eType.PmmSurfaceOther);
		}
		#endregion

		protected cFacetException (eType type) : base (eExceptionType.ENGINE, "ZenlelixGo Error", messages[(int) type])
		{
			this.type = type;
		}
	}
}
