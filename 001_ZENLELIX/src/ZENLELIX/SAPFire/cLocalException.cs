namespace ZENLELIX.SAPFire
{
	/// <summary>
	/// Class that represents an exception from local element
	/// </summary>
	public partial class cLocalException : cException
	{
		#region FIELDS
		/// <summary>
		/// Field that represents type of exception from local element
		/// </summary>
		private eType type;

		/// <summary>
		/// Messages for each type of exception from local element
		/// </summary>
		private readonly static string[] messages = new string[] {
				"Invalid kLocal or nPoint",
				"Axis vector is zero",
				"Plane vector is zero or parallel to Axis",
				"Line, Area or Volume is too small compared to rTolAbsLength",
				"Area or Volume has illegal negative Jacobian"
			};
		#endregion

		#region PROPERTIES
		/// <summary>
		/// Property that represents type of exception from local element
		/// </summary>
		public eType Type { get { return this.type; } }
		#endregion

		/// <summary>
		/// Type of exception occured in local element
		/// </summary>
		public enum eType
		{
			/// <summary>
			/// Error: invalid kLocal, nPoint
			/// </summary>
			Parameter,
			/// <summary>
			/// Axis vector is incorrect
			/// Typically because 0 length
			/// </summary>
			AxisVector,
			/// <summary>
			/// Plane vector is incorrect,
			/// Typically because 0 length or parallel to axis
			/// </summary>
			PlaneVector,
			/// <summary>
			/// Coordinates are too small compared to the absolute length tolerance
			/// </summary>
			CoordinateZero,
			/// <summary>
			/// rJ negative, 0.
			/// </summary>
			CoordinateNegative
		}

		#region CREATE
		/// <summary>
		/// Internal method for creating new instance of this class
		/// </summary>
		/// <param name="kResult">Internal method result</param>
		/// <returns>New instance of class ZENLELIX.SAPFire.cLocalException</returns>
		internal static cLocalException FromErrorCode (int kResult)
		{
			if (kResult == cConstant.ErrorLocalParam)
				return new cLocalException (eType.Parameter);
			else if (kResult == cConstant.ErrorLocalAxisVect)
				return new cLocalException (eType.AxisVector);
			else if (kResult == cConstant.ErrorLocalPlaneVect)
				return new cLocalException (eType.PlaneVector);
			else if (kResult == cConstant.ErrorLocalCoordZero)
				return new cLocalException (eType.CoordinateZero);
			else if (kResult == cConstant.ErrorLocalCoordNeg)
				return new cLocalException (eType.CoordinateNegative);
			else
				return new cLocalException (eType.CoordinateNegative);
		}
		#endregion

		protected cLocalException (eType type) : base (eExceptionType.ENGINE, "ZenlelixGo Error", messages[(int) type])
		{
			this.type = type;
		}
	}
}
