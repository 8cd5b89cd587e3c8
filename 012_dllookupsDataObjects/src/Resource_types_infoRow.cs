/*
 * Gives typed access to a Resource_types_info row, with a key at ordinal 0 and a description at
 * ordinal 1. GetResourcesRows lists the rows under it in the "Resource_types_info - Resources"
 * relation. ResourcesRow walks the same relation upward, so the two classes share that relation
 * name, which this class also exposes as a static property.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class Resource_types_infoRow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal Resource_types_infoRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static Resource_types_infoRow Obj(global::C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "Resource_types_info") == false))) {
				return null;
			}
			else {
				return new Resource_types_infoRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Resource_types_info";
			}
		}
		
		public int ResourceTypeKey {
			get {
				// Ordinal 0 is unboxed as int, so the stored value must be a boxed Int32.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsResourceTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetResourceTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameResourceTypeKey {
			get {
				return "ResourceTypeKey";
			}
		}
		
		public string ResourceTypeDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsResourceTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetResourceTypeDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameResourceTypeDesc {
			get {
				return "ResourceTypeDesc";
			}
		}
		
		public ResourcesRow[] GetResourcesRows() {
			// Children are wrapped one for one without re-checking their rowset. Two child rows
			// give a two-element ResourcesRow array, and no children give an empty one.
			global::C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Resource_types_info - Resources");
			int rowsCount = rows.Length;
			ResourcesRow[] typedRows = new ResourcesRow[checked(((uint)(rowsCount)))];
			for (int rowIndex = 0; (rowIndex < rowsCount); rowIndex = (rowIndex + 1)) {
				typedRows[rowIndex] = new ResourcesRow(rows[rowIndex]);
			}
			return typedRows;
		}
		
		/// <summary>
		/// Renaming the relation means changing this value as well as the strings in
		/// GetResourcesRows and ResourcesRow.GetResource_types_infoRow.
		/// </summary>
		public static string RelationNameResource_types_info___Resources {
			get {
				return "Resource_types_info - Resources";
			}
		}
	}
}
