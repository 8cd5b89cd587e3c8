/*
 * Wraps rows of the FactType_Info table view in ds_lu_facts, with an int key at column 0 and a
 * string description at column 1. It lists its child rows under the relation "FactType_Info -
 * Facts" as FactsRow objects.
 */
namespace dl_lookups.DataObjects.ds_lu_facts {
	using System;
	using C1.Data;
	
	
		public class FactType_InfoRow {
		private C1DataRow _c1DataRow;
		
		internal FactType_InfoRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static FactType_InfoRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_facts", "FactType_Info") == false)) ? null : new FactType_InfoRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "FactType_Info";
			}
		}
		
		public int FactTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsFactTypeKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetFactTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameFactTypeKey {
			get {
				return "FactTypeKey";
			}
		}
		
		public String FactTypeDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFactTypeDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetFactTypeDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameFactTypeDesc {
			get {
				return "FactTypeDesc";
			}
		}
		
		/// <summary>
		/// Wraps each child row from the relation in a new FactsRow through its internal
		/// constructor, with no rowset check; no children gives an empty array.
		/// </summary>
		public FactsRow[] GetFactsRows() {
			C1DataRow[] rows;
			rows = this._c1DataRow.GetChildRows("FactType_Info - Facts");
			int count = rows.Length;
			FactsRow[] objs = new FactsRow[count];
			for (int i = 0; i < count; i++) {
				objs[i] = new FactsRow(rows[i]);
			}
			return objs;
		}
		
		/// <summary>
		/// Must stay equal to the literal passed in GetFactsRows, since both name the same
		/// relation.
		/// </summary>
		public static String RelationNameFactType_Info___Facts {
			get {
				return "FactType_Info - Facts";
			}
		}
	}
}
