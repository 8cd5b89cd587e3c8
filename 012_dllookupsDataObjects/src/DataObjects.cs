namespace dl_lookups.DataObjects
{
	using System;
    using System.Data;
    using System.Data.OleDb;
    using System.Data.SqlClient;
    using ds_lookups;
    using C1.Data;

	/// <summary>
	/// Represents a TypedDataSource for the UOM_Base table.
	///</summary>
	public class UOM_BaseRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Unlike Obj, this constructor does not check the rowset. It is internal so that only the
		/// navigation methods in this assembly can build wrappers from rows they already got
		/// through a named relation.
		/// </summary>
		internal UOM_BaseRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting UOM_Base column.
		///</summary>
		public static UOM_BaseRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// A row from any other rowset gives null here instead of a wrapper over the wrong
			// columns. So callers can use Obj as both a type test and a conversion.
			if (!row.CheckFullRowsetName("", "UOM_Base")) return null;
			return new UOM_BaseRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "UOM_Base" ; } }

		/// <summary>
		/// Value of UOMTypeKey.
		///</summary>
		public int UOMTypeKey
		{
			get
			{
				// Unboxing needs the stored value to be exactly an int, so the column must hold
				// Int32 and not, for example, a long or a short. A null value cannot be unboxed to
				// int, so call IsUOMTypeKeyNull first when the column allows nulls.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				// Field indexes are positional: 0 to 3 must follow the column order of UOM_Base.
				// If a column is inserted or reordered, every index in this class shifts and the
				// getters read the wrong field.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// This name must stay equal to the column at index 0. Code that looks fields up by name
		/// and these index-based accessors would otherwise disagree.
		/// </summary>
		public static string FieldNameUOMTypeKey { get { return "UOMTypeKey" ; } }

		/// <summary>
		/// Value of UOMKey.
		///</summary>
		public int UOMKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetUOMKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMKey { get { return "UOMKey" ; } }

		/// <summary>
		/// Value of UOMDesc.
		///</summary>
		public string UOMDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsUOMDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetUOMDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameUOMDesc { get { return "UOMDesc" ; } }

		/// <summary>
		/// Value of BaseFlag.
		///</summary>
		public bool BaseFlag
		{
			get
			{
				// A bool column is unboxed directly, so a stored null cannot become false. Test
				// IsBaseFlagNull first when the value may be missing.
				return (bool)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsBaseFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetBaseFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameBaseFlag { get { return "BaseFlag" ; } }

		/// <summary>
		/// Get related parent by associated DataRelation.
		///</summary>
		public UOMRow GetUOMRow()
		{
			// The relation name is matched as a literal string and must equal the relation defined
			// on the data set. A parent that is not found gives null, so callers must handle a
			// UOM_Base row with no UOM.
			C1DataRow row = _c1DataRow.GetParentRow("UOM - UOM_Base");
			return row != null ? new UOMRow(row) : null;
		}

		/// <summary>
		/// Get related children by associated DataRelation.
		///</summary>
		public UOMConversionsRow[] GetUOMConversionsRows()
		{
			// An empty array, never null, comes back when this row has no conversions. This holds
			// as long as GetChildRows returns an array, since the loop only sizes and fills.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOM_Base - UOMConversions");
			int n = rows.Length;
			UOMConversionsRow[] ret = new UOMConversionsRow[n];
			for (int i = 0; i < n; i++)
			{
				// Each child is wrapped without a rowset check. The relation already guarantees
				// the rows come from UOMConversions.
				ret[i] = new UOMConversionsRow(rows[i]);
			}
			return ret;
		}
		/// <summary>
		/// This is the same literal that GetUOMConversionsRows and UOMConversionsRow.GetUOM_BaseRow
		/// use. Renaming the relation means changing all three together.
		/// </summary>
		public static string RelationNameUOM_Base___UOMConversions { get { return "UOM_Base - UOMConversions" ; } }

		/// <summary>
		/// A null return means no UOMtype_Info parent was found through this relation.
		/// </summary>
		public UOMtype_InfoRow GetUOMtype_InfoRow()
		{
			C1DataRow row = _c1DataRow.GetParentRow("UOMtype_Info - UOM_Base");
			return row != null ? new UOMtype_InfoRow(row) : null;
		}
	}

	/// <summary>
	/// Represents a TypedDataSource for the UOMclass_lu table.
	///</summary>
	public class UOMclass_luRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal UOMclass_luRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting UOMclass_lu column.
		///</summary>
		public static UOMclass_luRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// A row from another rowset gives null, so a caller cannot wrap a UOM row as a class
			// row by mistake.
			if (!row.CheckFullRowsetName("", "UOMclass_lu")) return null;
			return new UOMclass_luRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "UOMclass_lu" ; } }

		/// <summary>
		/// Value of UOMClassKey.
		///</summary>
		public int UOMClassKey
		{
			get
			{
				// Column 0 must hold Int32. A null value cannot be unboxed, so test
				// IsUOMClassKeyNull first.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMClassKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMClassKey { get { return "UOMClassKey" ; } }

		/// <summary>
		/// Value of UOMClassDesc.
		///</summary>
		public string UOMClassDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMClassDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetUOMClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMClassDesc { get { return "UOMClassDesc" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the UOMConversions table.
	///</summary>
	public class UOMConversionsRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal UOMConversionsRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting UOMConversions column.
		///</summary>
		public static UOMConversionsRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			if (!row.CheckFullRowsetName("", "UOMConversions")) return null;
			return new UOMConversionsRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "UOMConversions" ; } }

		/// <summary>
		/// Value of UOMConversionKey.
		///</summary>
		public int UOMConversionKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMConversionKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMConversionKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMConversionKey { get { return "UOMConversionKey" ; } }

		/// <summary>
		/// Value of UOMBaseKey.
		///</summary>
		public int UOMBaseKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMBaseKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetUOMBaseKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMBaseKey { get { return "UOMBaseKey" ; } }

		/// <summary>
		/// Value of UOMTargetKey.
		///</summary>
		public int UOMTargetKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsUOMTargetKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetUOMTargetKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameUOMTargetKey { get { return "UOMTargetKey" ; } }

		/// <summary>
		/// Value of ConversionFactor.
		///</summary>
		public Single ConversionFactor
		{
			get
			{
				// Unboxing to Single needs the column to store a 4-byte float. A double-typed
				// column makes this cast throw, even though the value would fit.
				return (Single)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				// The value is stored as Single. A factor such as 0.1 is kept only to about seven
				// significant digits, so a conversion like 10 × 0.1 may not give exactly 1.
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsConversionFactorNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetConversionFactorNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameConversionFactor { get { return "ConversionFactor" ; } }

		/// <summary>
		/// Value of UOMConversionDesc.
		///</summary>
		public string UOMConversionDesc
		{
			get
			{
				// A null description cannot be told apart from an absent one through this getter.
				// Use IsUOMConversionDescNull when the difference matters.
				return (string)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsUOMConversionDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetUOMConversionDescNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameUOMConversionDesc { get { return "UOMConversionDesc" ; } }

		/// <summary>
		/// Value of ActiveFlag.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameActiveFlag { get { return "ActiveFlag" ; } }

		/// <summary>
		/// Get related parent by associated DataRelation.
		///</summary>
		public UOM_BaseRow GetUOM_BaseRow()
		{
			// This walks the same relation as UOM_BaseRow.GetUOMConversionsRows in the opposite
			// direction. It returns null when no base row matches.
			C1DataRow row = _c1DataRow.GetParentRow("UOM_Base - UOMConversions");
			return row != null ? new UOM_BaseRow(row) : null;
		}
	}

	/// <summary>
	/// Represents a TypedDataSource for the UOMmetrics table.
	///</summary>
	public class UOMmetricsRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal UOMmetricsRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting UOMmetrics column.
		///</summary>
		public static UOMmetricsRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			if (!row.CheckFullRowsetName("", "UOMmetrics")) return null;
			return new UOMmetricsRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "UOMmetrics" ; } }

		/// <summary>
		/// Value of UOMmetricKey.
		///</summary>
		public int UOMmetricKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMmetricKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMmetricKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMmetricKey { get { return "UOMmetricKey" ; } }

		/// <summary>
		/// Value of ActiveFlag.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// ActiveFlag is column 1 here, not the last column as in other tables. Copying
				// accessors between classes without checking the index reads the wrong field.
				return (bool)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameActiveFlag { get { return "ActiveFlag" ; } }

		/// <summary>
		/// Value of UOMKey.
		///</summary>
		public int UOMKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsUOMKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetUOMKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameUOMKey { get { return "UOMKey" ; } }

		/// <summary>
		/// Value of UOMClassKey.
		///</summary>
		public int UOMClassKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsUOMClassKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetUOMClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameUOMClassKey { get { return "UOMClassKey" ; } }

		/// <summary>
		/// Get related parent by associated DataRelation.
		///</summary>
		public UOMRow GetUOMRow()
		{
			// A metric row with no matching UOM gives null.
			C1DataRow row = _c1DataRow.GetParentRow("UOM - UOMmetrics");
			return row != null ? new UOMRow(row) : null;
		}
	}

	/// <summary>
	/// Represents a TypedDataSource for the UOMtype_Info table.
	///</summary>
	public class UOMtype_InfoRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal UOMtype_InfoRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting UOMtype_Info column.
		///</summary>
		public static UOMtype_InfoRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Rows from any other rowset are rejected and give null.
			if (!row.CheckFullRowsetName("", "UOMtype_Info")) return null;
			return new UOMtype_InfoRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "UOMtype_Info" ; } }

		/// <summary>
		/// Value of UOMTypeKey.
		///</summary>
		public int UOMTypeKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMTypeKey { get { return "UOMTypeKey" ; } }

		/// <summary>
		/// Value of UOMTypeDesc.
		///</summary>
		public string UOMTypeDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMTypeDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetUOMTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMTypeDesc { get { return "UOMTypeDesc" ; } }

		/// <summary>
		/// Get related children by associated DataRelation.
		///</summary>
		public UOMRow[] GetUOMRows()
		{
			// The result is empty, not null, when no UOM rows belong to this type.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOMtype_Info - UOM");
			int n = rows.Length;
			UOMRow[] ret = new UOMRow[n];
			for (int i = 0; i < n; i++)
			{
				ret[i] = new UOMRow(rows[i]);
			}
			return ret;
		}
		public static string RelationNameUOMtype_Info___UOM { get { return "UOMtype_Info - UOM" ; } }

		/// <summary>
		/// Get related children by associated DataRelation.
		///</summary>
		public UOM_BaseRow[] GetUOM_BaseRows()
		{
			// The relation named here is a different one from UOMtype_Info - UOM. The two must not
			// be swapped, even though both lead from the same type row.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOMtype_Info - UOM_Base");
			int n = rows.Length;
			UOM_BaseRow[] ret = new UOM_BaseRow[n];
			for (int i = 0; i < n; i++)
			{
				ret[i] = new UOM_BaseRow(rows[i]);
			}
			return ret;
		}
		public static string RelationNameUOMtype_Info___UOM_Base { get { return "UOMtype_Info - UOM_Base" ; } }

		/// <summary>
		/// Get related children by associated DataRelation.
		///</summary>
		public lu_UOM_TargetRow[] Getlu_UOM_TargetRows()
		{
			// The children are wrapped as lu_UOM_TargetRow. That class is not in this file, and
			// its constructor must stay reachable from this assembly.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOMtype_Info - lu_UOM_Target");
			int n = rows.Length;
			lu_UOM_TargetRow[] ret = new lu_UOM_TargetRow[n];
			for (int i = 0; i < n; i++)
			{
				ret[i] = new lu_UOM_TargetRow(rows[i]);
			}
			return ret;
		}
		public static string RelationNameUOMtype_Info___lu_UOM_Target { get { return "UOMtype_Info - lu_UOM_Target" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the Facts_UOM table.
	///</summary>
	public class Facts_UOMRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal Facts_UOMRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting Facts_UOM column.
		///</summary>
		public static Facts_UOMRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Facts_UOM is a separate rowset from UOM_Base, even though both have UOMKey and
			// UOMDesc. Obj keeps their rows apart.
			if (!row.CheckFullRowsetName("", "Facts_UOM")) return null;
			return new Facts_UOMRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "Facts_UOM" ; } }

		/// <summary>
		/// Value of UOMKey.
		///</summary>
		public int UOMKey
		{
			get
			{
				// Here UOMKey sits at index 0, while in UOM_Base it is index 1. The positions are
				// per rowset.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetUOMKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMKey { get { return "UOMKey" ; } }

		/// <summary>
		/// Value of UOMDesc.
		///</summary>
		public string UOMDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetUOMDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMDesc { get { return "UOMDesc" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the ActivityTypes table.
	///</summary>
	public class ActivityTypesRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal ActivityTypesRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting ActivityTypes column.
		///</summary>
		public static ActivityTypesRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Rows from any other rowset give null.
			if (!row.CheckFullRowsetName("", "ActivityTypes")) return null;
			return new ActivityTypesRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of DataTable.
		///</summary>
		public static string TableName { get { return "ActivityTypes" ; } }

		/// <summary>
		/// Value of ActivityTypeKey.
		///</summary>
		public int ActivityTypeKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsActivityTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetActivityTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameActivityTypeKey { get { return "ActivityTypeKey" ; } }

		/// <summary>
		/// Value of ActivityTypeDesc.
		///</summary>
		public string ActivityTypeDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsActivityTypeDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetActivityTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameActivityTypeDesc { get { return "ActivityTypeDesc" ; } }

		/// <summary>
		/// Value of ActiveFlag.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// An ActiveFlag stored as null cannot be unboxed to bool. Check IsActiveFlagNull
				// first.
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameActiveFlag { get { return "ActiveFlag" ; } }
	}
}
namespace dl_lookups.DataObjects.ds_lookups
{
	using System;
    using System.Data;
    using System.Data.OleDb;
    using System.Data.SqlClient;
    using ds_lookups;
    using C1.Data;

	/// <summary>
	/// Represents a TypedDataSource for the Claims view.
	///</summary>
	public class ClaimsRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal ClaimsRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting Claims column.
		///</summary>
		public static ClaimsRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Views in this namespace are checked under the ds_lookups qualifier, unlike the
			// tables above. A Claims row checked under another qualifier gives null here.
			if (!row.CheckFullRowsetName("ds_lookups", "Claims")) return null;
			return new ClaimsRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of View.
		///</summary>
		public static string TableViewName { get { return "Claims" ; } }

		/// <summary>
		/// Value of ClaimKey.
		///</summary>
		public int ClaimKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				// Writing through a view wrapper changes only the in-memory row. Whether such a
				// change can be saved depends on how the view is defined in the data layer.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsClaimKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetClaimKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameClaimKey { get { return "ClaimKey" ; } }

		/// <summary>
		/// Value of ClaimDesc.
		///</summary>
		public string ClaimDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsClaimDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetClaimDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameClaimDesc { get { return "ClaimDesc" ; } }

		/// <summary>
		/// Value of ClaimActiveFlag.
		///</summary>
		public bool ClaimActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsClaimActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetClaimActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameClaimActiveFlag { get { return "ClaimActiveFlag" ; } }

		/// <summary>
		/// Value of ClaimTypeKey.
		///</summary>
		public int ClaimTypeKey
		{
			get
			{
				// ClaimTypeKey must hold Int32. A null value cannot be unboxed, so test
				// IsClaimTypeKeyNull first.
				return (int)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsClaimTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetClaimTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameClaimTypeKey { get { return "ClaimTypeKey" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the Manufacturers view.
	///</summary>
	public class ManufacturersRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal ManufacturersRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting Manufacturers column.
		///</summary>
		public static ManufacturersRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Rows from any other rowset give null.
			if (!row.CheckFullRowsetName("ds_lookups", "Manufacturers")) return null;
			return new ManufacturersRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of View.
		///</summary>
		public static string TableViewName { get { return "Manufacturers" ; } }

		/// <summary>
		/// Value of ManufacturerKey.
		///</summary>
		public int ManufacturerKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsManufacturerKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetManufacturerKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameManufacturerKey { get { return "ManufacturerKey" ; } }

		/// <summary>
		/// Value of ManufacturerDesc.
		///</summary>
		public string ManufacturerDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsManufacturerDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetManufacturerDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameManufacturerDesc { get { return "ManufacturerDesc" ; } }

		/// <summary>
		/// Value of ManufacturerActiveFlag.
		///</summary>
		public bool ManufacturerActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsManufacturerActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetManufacturerActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameManufacturerActiveFlag { get { return "ManufacturerActiveFlag" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the Questions view.
	///</summary>
	public class QuestionsRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal QuestionsRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting Questions column.
		///</summary>
		public static QuestionsRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Rows from any other rowset give null.
			if (!row.CheckFullRowsetName("ds_lookups", "Questions")) return null;
			return new QuestionsRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of View.
		///</summary>
		public static string TableViewName { get { return "Questions" ; } }

		/// <summary>
		/// Value of QuestionKey.
		///</summary>
		public int QuestionKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsQuestionKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetQuestionKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameQuestionKey { get { return "QuestionKey" ; } }

		/// <summary>
		/// Value of QuestionDesc.
		///</summary>
		public string QuestionDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsQuestionDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetQuestionDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameQuestionDesc { get { return "QuestionDesc" ; } }

		/// <summary>
		/// Value of QuestionActiveFlag.
		///</summary>
		public bool QuestionActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsQuestionActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetQuestionActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameQuestionActiveFlag { get { return "QuestionActiveFlag" ; } }

		/// <summary>
		/// Value of QuestionGroupKey.
		///</summary>
		public int QuestionGroupKey
		{
			get
			{
				// QuestionGroupKey must hold Int32, so test IsQuestionGroupKeyNull first when it
				// may be missing.
				return (int)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsQuestionGroupKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetQuestionGroupKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameQuestionGroupKey { get { return "QuestionGroupKey" ; } }
	}

	/// <summary>
	/// Represents a TypedDataSource for the lu_facttypes view.
	///</summary>
	public class lu_facttypesRow
	{

		/// <summary>
		/// Gets the underlying C1DataRow.
		///</summary>
		private C1DataRow _c1DataRow;
		internal lu_facttypesRow(C1DataRow row)
		{
			this._c1DataRow = row;
		}

		/// <summary>
		/// Gets the TypedDataObject on the hosting lu_facttypes column.
		///</summary>
		public static lu_facttypesRow Obj(C1DataRow row)
		{
			if (row == null) return null;
			// Rows from any other rowset give null. The name is matched as written, with
			// lower-case lu_facttypes.
			if (!row.CheckFullRowsetName("ds_lookups", "lu_facttypes")) return null;
			return new lu_facttypesRow(row);
		}
		
		/// <summary>
		/// Gets the underlying ADO.NET DataRow.
		///</summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of View.
		///</summary>
		public static string TableViewName { get { return "lu_facttypes" ; } }

		/// <summary>
		/// Value of FactTypeKey.
		///</summary>
		public int FactTypeKey
		{
			get
			{
				// Column 0 must hold Int32. A null value cannot be unboxed, so test
				// IsFactTypeKeyNull first.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFactTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetFactTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFactTypeKey { get { return "FactTypeKey" ; } }

		/// <summary>
		/// Value of FactTypeDesc.
		///</summary>
		public string FactTypeDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFactTypeDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetFactTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFactTypeDesc { get { return "FactTypeDesc" ; } }
	}
}
