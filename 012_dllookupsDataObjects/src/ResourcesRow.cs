/*
 * Gives typed access to a Resources row. Four columns are read and written by ordinal: key,
 * description, active flag and type key. GetResource_types_infoRow climbs to the parent row
 * through "Resource_types_info - Resources". Every call acts on the single wrapped C1DataRow. From
 * outside the assembly a wrapper is only obtained through Obj, which checks the rowset name;
 * Resource_types_infoRow uses the internal constructor when it wraps children.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class ResourcesRow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal ResourcesRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static ResourcesRow Obj(global::C1.Data.C1DataRow row) {
			// The result is null when the row is null or belongs to another rowset.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "Resources") == false))) {
				return null;
			}
			else {
				return new ResourcesRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Resources";
			}
		}
		
		public int ResourceKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsResourceKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetResourceKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameResourceKey {
			get {
				return "ResourceKey";
			}
		}
		
		public string ResourceDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsResourceDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetResourceDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameResourceDesc {
			get {
				return "ResourceDesc";
			}
		}
		
		public bool ActiveFlag {
			get {
				// The bool unboxing needs a boxed Boolean in column 2. When the column may be
				// empty, test IsActiveFlagNull first.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// This column sits at ordinal 3. Its name matches the parent's key property, but
		/// GetResource_types_infoRow relies on the relation, not on this property.
		/// </summary>
		public int ResourceTypeKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsResourceTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetResourceTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameResourceTypeKey {
			get {
				return "ResourceTypeKey";
			}
		}
		
		public Resource_types_infoRow GetResource_types_infoRow() {
			global::C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Resource_types_info - Resources");
			// When there is no parent row the method returns null instead of throwing, so callers
			// must check the result.
			if ((row == null)) {
				return null;
			}
			else {
				return new Resource_types_infoRow(row);
			}
		}
	}
}
