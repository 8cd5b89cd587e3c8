using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the Nutr_bloodtypes table.</summary>
	public class Nutr_bloodtypesRow
	{
		/// <summary>
		/// The wrapped row for one blood type; this table has no relations, only a key and a
		/// description.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal Nutr_bloodtypesRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of Nutr_bloodtypesRow.</summary>
		/// <returns>
		/// The Nutr_bloodtypesRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static Nutr_bloodtypesRow Obj(C1DataRow row)
		{
			// Null for a null row or a row from another table.
			if (row == null || !row.CheckFullRowsetName("", "Nutr_bloodtypes"))
				return null;

			return new Nutr_bloodtypesRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow associated with this object.</summary>
		/// <returns>
		/// The C1DataRow instance containing data for this object.</returns>
		public C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}

		/// <summary>
		/// Returns the table name.</summary>
		public static string TableName
		{
			get
			{
				return "Nutr_bloodtypes";
			}
		}

		/// <summary>
		/// Index 0 is the key; reading it while null throws through the int cast, so test
		/// IsBloodTypeKeyNull first.
		/// </summary>
		public int BloodTypeKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Determines whether the BloodTypeKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the BloodTypeKey value to null.</summary>
		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the BloodTypeKey field, for querying.</summary>
		public static string FieldNameBloodTypeKey
		{
			get
			{
				return "BloodTypeKey";
			}
		}

		/// <summary>
		/// Returns a string that is never a database null; a null field must be found with
		/// IsBloodTypeDescNull.
		/// </summary>
		public string BloodTypeDesc
		{
			get
			{
				return (string) _c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Determines whether the BloodTypeDesc value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsBloodTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the BloodTypeDesc value to null.</summary>
		public void SetBloodTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the exact string name of the BloodTypeDesc field, for querying.</summary>
		public static string FieldNameBloodTypeDesc
		{
			get
			{
				return "BloodTypeDesc";
			}
		}
	}
}
