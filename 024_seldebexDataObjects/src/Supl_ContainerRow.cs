/*
 * Typed view over one Supl_Container row: an int container key at ordinal 0 and a string
 * description at ordinal 1. Getters cast, setters write back into the wrapped C1DataRow, and Obj
 * guards creation by rowset name.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_ContainerRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_ContainerRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ContainerRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Container"))
				return new Supl_ContainerRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Container"; }
		}

		public int ContainerKey
		{
			// Unboxing needs the exact type, so a key of 5 stored as a boxed long instead of an
			// int makes this cast throw InvalidCastException.
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsContainerKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetContainerKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameContainerKey
		{
			get { return "ContainerKey"; }
		}

		public string ContainerDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsContainerDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetContainerDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameContainerDesc
		{
			get { return "ContainerDesc"; }
		}
   }
}
