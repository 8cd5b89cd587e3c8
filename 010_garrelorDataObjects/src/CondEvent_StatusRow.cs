using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_Status'.
	/// </summary>
	public class CondEvent_StatusRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers use Obj and its name check.
		/// </summary>
		internal CondEvent_StatusRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_StatusRow if 'row' refers to a 'CondEvent_Status'; otherwise null.
		/// </summary>
		public static CondEvent_StatusRow Obj( C1.Data.C1DataRow row )
		{
			// Null for a null row or one from another table.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_Status"))
			       ? null : new CondEvent_StatusRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_StatusRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Must stay equal to the name checked in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_Status" ; } }
		/// <summary>
		/// The property and field name "EvenStatusKey" is used exactly as the schema names it;
		/// renaming only here breaks field lookups.
		/// </summary>
		public int EvenStatusKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether EvenStatusKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsEvenStatusKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets EvenStatusKey's value to DBNull.
		/// </summary>
		public void SetEvenStatusKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the EvenStatusKey field.
		/// </summary>
		public static string FieldNameEvenStatusKey { get { return "EvenStatusKey"; } }
		public string EventStatusDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether EventStatusDesc's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsEventStatusDescNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets EventStatusDesc's value to DBNull.
		/// </summary>
		public void SetEventStatusDescNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the EventStatusDesc field.
		/// </summary>
		public static string FieldNameEventStatusDesc { get { return "EventStatusDesc"; } }
	}
}
