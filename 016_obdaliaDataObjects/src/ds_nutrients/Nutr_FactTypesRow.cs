/*
 * Typed wrapper over one Nutr_FactTypes row of ds_nutrients with FactTypeKey at ordinal 0 and
 * FactTypeDesc at ordinal 1. Each column has a typed property, a null test, a null setter and a
 * name constant. Obj is the public way in and returns null for a null or mismatched row; all reads
 * and writes go to the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_FactTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_FactTypesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_FactTypesRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_FactTypes") ? new Nutr_FactTypesRow(c1Row) : null;
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Nutr_FactTypes";
			}
		}
		
		/// <summary>
		/// The int cast is an unboxing cast, so the column value must be a boxed int. A null column
		/// can be detected only through IsFactTypeKeyNull and written only through
		/// SetFactTypeKeyNull.
		/// </summary>
		public int FactTypeKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsFactTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetFactTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameFactTypeKey
		{
			get
			{
				return "FactTypeKey";
			}
		}
		
		public string FactTypeDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFactTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFactTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFactTypeDesc
		{
			get
			{
				return "FactTypeDesc";
			}
		}
	}
}

#pragma warning restore 1591
