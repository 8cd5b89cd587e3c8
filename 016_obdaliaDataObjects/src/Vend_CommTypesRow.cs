/*
 * Wraps one Vend_CommTypes row in a C1DataRow with two typed columns, an int at ordinal 0 and a
 * string at ordinal 1, and defines no relation lookups.
 */
namespace obdalia.DataObjects
{
	public class Vend_CommTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Vend_CommTypesRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Returns null for a null row or a row from another rowset; otherwise it wraps r.
		/// </summary>
		public static Vend_CommTypesRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new Vend_CommTypesRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "Vend_CommTypes"; } }


		public int CommunicationTypeKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsCommunicationTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetCommunicationTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameCommunicationTypeKey
		{ get { return "CommunicationTypeKey"; } }

		public string CommunicationTypeDesc
		{
			get
			{
				// The string cast passes a stored string through and throws for any other stored
				// type.
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsCommunicationTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetCommunicationTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameCommunicationTypeDesc
		{ get { return "CommunicationTypeDesc"; } }
	}
}
