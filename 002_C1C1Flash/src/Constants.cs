namespace C1.C1Flash
{
	/// <summary>
	/// Unit and fixed point constants.
	/// </summary>
	public class Constants
	{
		/// <summary>
		/// The twips number of a pixel. 
		/// </summary>
		public const int TWIPS = 20;

		/// <summary>
		/// "1.0" in fixed point representation
		/// </summary>
		public const int FIXED_1 = 0x00010000;

		/// <summary>
		/// "2.0" in fixed point representation
		/// </summary>
		public const int FIXED_2 = 0x00020000;

		/// <summary>
		/// "0.5" in fixed point representation
		/// </summary>
		public const int FIXED_HALF = 0x00008000;

		/// <summary>
		/// Infinity constant
		/// </summary>
		public const int INFINITY = 0x7FFFFFFF;
 
		/// <summary>
		/// sqrt(2) in fixed point representation
		/// </summary>
		public const int FIXED_SQR2 = 92682;

		/// <summary>
		/// convert a fixed point number to float.
		/// </summary>
		/// <param name="num">The number</param>
		/// <returns>The converted float number</returns>
		public static float FixedToFloat(int num)
		{
			// The value is fixed point with 16 fraction bits, so 0x00018000 gives 1.5.
			return (float)num/(float)FIXED_1;
		}

		/// <summary>
		/// convert a float to fixed point number.
		/// </summary>
		/// <param name="num">The number</param>
		/// <returns>The converted int number</returns>
		public static int FloatToFixed(float num)
		{
			// The cast drops the fraction below 1/65536 toward zero, and a value of 32768 or more
			// overflows.
			return (int)(num*FIXED_1);
		}

	}
}
