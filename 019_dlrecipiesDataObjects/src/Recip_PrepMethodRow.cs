/*
 * Wraps a Recip_PrepMethod row with a typed int key at ordinal 0 and a string description at
 * ordinal 1. Obj returns null for a null row or one failing the rowset-name check; otherwise both
 * properties read and write the wrapped row, each with Is...Null and Set...Null members for empty
 * values.
 */
namespace dl_recipies.DataObjects
{
	public class Recip_PrepMethodRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_PrepMethodRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static Recip_PrepMethodRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "Recip_PrepMethod" ) )
			{
				return null;
			}
			return new Recip_PrepMethodRow( r );
		}

		public C1.Data.C1DataRow Row 
		{
			get
			{
				return _c1DataRow;
			}
		}

		public static string TableName 
		{
			get
			{
				return "Recip_PrepMethod";
			}
		}

		public int PreparationMethodKey 
		{
			get
			{
				// Unboxes column 0, so the stored value must be a boxed int exactly.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsPreparationMethodKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetPreparationMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNamePreparationMethodKey 
		{
			get
			{
				return "PreparationMethodKey";
			}
		}

		public string PreparationMethodDesc 
		{
			get
			{
				// A null reference passes this string cast; any other type throws.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsPreparationMethodDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetPreparationMethodDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNamePreparationMethodDesc 
		{
			get
			{
				return "PreparationMethodDesc";
			}
		}
	}
}
