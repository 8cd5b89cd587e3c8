/*
 * Typed view over one Supl_Groups row: an int group key at ordinal 0 and the group name at ordinal
 * 1. It reads and writes through the wrapped C1DataRow and is created through the name-checking
 * Obj.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_GroupsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_GroupsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_GroupsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Groups"))
				return new Supl_GroupsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Groups"; }
		}

		public int SupplementGroupKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementGroupKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementGroupKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementGroupKey
		{
			get { return "SupplementGroupKey"; }
		}

		public string SupplementGroupName
		{
			// The string cast passes a null reference through unchanged but throws if the stored
			// value is some other type.
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSupplementGroupNameNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementGroupNameNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameSupplementGroupName
		{
			get { return "SupplementGroupName"; }
		}
   }
}
