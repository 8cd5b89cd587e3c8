using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the Nutr_Compliance table.</summary>
	public class Nutr_ComplianceRow
	{
		/// <summary>
		/// The wrapped row for one compliance level; no parent or child relations are shown here.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal Nutr_ComplianceRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of Nutr_ComplianceRow.</summary>
		/// <returns>
		/// The Nutr_ComplianceRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static Nutr_ComplianceRow Obj(C1DataRow row)
		{
			// Only Nutr_Compliance rows are wrapped; others give null.
			if (row == null || !row.CheckFullRowsetName("", "Nutr_Compliance"))
				return null;

			return new Nutr_ComplianceRow(row);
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
				return "Nutr_Compliance";
			}
		}

		public int ComplianceKey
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
		/// Determines whether the ComplianceKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsComplianceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the ComplianceKey value to null.</summary>
		public void SetComplianceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the ComplianceKey field, for querying.</summary>
		public static string FieldNameComplianceKey
		{
			get
			{
				return "ComplianceKey";
			}
		}

		public string ComplianceDesc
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
		/// Determines whether the ComplianceDesc value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsComplianceDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the ComplianceDesc value to null.</summary>
		public void SetComplianceDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the exact string name of the ComplianceDesc field, for querying.</summary>
		public static string FieldNameComplianceDesc
		{
			get
			{
				return "ComplianceDesc";
			}
		}

		/// <summary>
		/// A plain int that is distinct from the ComplianceKey at index 0; reading it when null
		/// throws, so test IsComplianceLevelNull first.
		/// </summary>
		public int ComplianceLevel
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Determines whether the ComplianceLevel value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsComplianceLevelNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the ComplianceLevel value to null.</summary>
		public void SetComplianceLevelNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the ComplianceLevel field, for querying.</summary>
		public static string FieldNameComplianceLevel
		{
			get
			{
				return "ComplianceLevel";
			}
		}
	}
}
