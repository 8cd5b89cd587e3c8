/*
 * Wraps rows of the ds_lu_claims data set, ClaimType_Info and Claims, which are linked by the
 * relation "ClaimType_Info - Claims". A ClaimType_InfoRow lists its Claims children through that
 * relation, and a ClaimsRow walks back to its parent through the same name. Both methods therefore
 * depend on that string matching the relation defined in the data set. Columns are read by fixed
 * index, and Obj checks the rowset before wrapping.
 */
namespace dl_lookups.DataObjects.ds_lu_claims {
	using System;
	using C1.Data;
	
	
		public class ClaimType_InfoRow {
		private C1DataRow _c1DataRow;
		
		internal ClaimType_InfoRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one outside ds_lu_claims/ClaimType_Info.
		/// </summary>
		public static ClaimType_InfoRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_claims", "ClaimType_Info") == false)) ? null : new ClaimType_InfoRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "ClaimType_Info";
			}
		}
		
		public int ClaimTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsClaimTypeKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetClaimTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameClaimTypeKey {
			get {
				return "ClaimTypeKey";
			}
		}
		
		public String ClaimTypeDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsClaimTypeDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetClaimTypeDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameClaimTypeDesc {
			get {
				return "ClaimTypeDesc";
			}
		}
		
		/// <summary>
		/// Asks the row for its children under the relation and wraps each in a new ClaimsRow,
		/// keeping the order they come back in. With no children the loop runs zero times and an
		/// empty array is returned. The internal constructor is used, so these children skip the
		/// rowset check Obj makes.
		/// </summary>
		public ClaimsRow[] GetClaimsRows() {
			C1DataRow[] rows;
			rows = this._c1DataRow.GetChildRows("ClaimType_Info - Claims");
			int count = rows.Length;
			ClaimsRow[] objs = new ClaimsRow[count];
			for (int i = 0; i < count; i++) {
				objs[i] = new ClaimsRow(rows[i]);
			}
			return objs;
		}
		
		/// <summary>
		/// The same literal that GetClaimsRows and ClaimsRow.GetClaimType_InfoRow pass; in the
		/// property name, the three underscores stand for the " - " in the relation name.
		/// </summary>
		public static String RelationNameClaimType_Info___Claims {
			get {
				return "ClaimType_Info - Claims";
			}
		}
	}
	
		public class ClaimsRow {
		private C1DataRow _c1DataRow;
		
		internal ClaimsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static ClaimsRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_claims", "Claims") == false)) ? null : new ClaimsRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "Claims";
			}
		}
		
		/// <summary>
		/// Column 0 of Claims; ClaimTypeKey sits at index 0 in ClaimType_InfoRow but at index 3
		/// here, since each index is local to its own table view.
		/// </summary>
		public int ClaimKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsClaimKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetClaimKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameClaimKey {
			get {
				return "ClaimKey";
			}
		}
		
		public String ClaimDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsClaimDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetClaimDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameClaimDesc {
			get {
				return "ClaimDesc";
			}
		}
		
		public bool ClaimActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsClaimActiveFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		
		public void SetClaimActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static String FieldNameClaimActiveFlag {
			get {
				return "ClaimActiveFlag";
			}
		}
		
		public int ClaimTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsClaimTypeKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		
		public void SetClaimTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static String FieldNameClaimTypeKey {
			get {
				return "ClaimTypeKey";
			}
		}
		
		/// <summary>
		/// Looks up the parent through the same relation name and returns null when GetParentRow
		/// gives none, rather than wrapping a null row.
		/// </summary>
		public ClaimType_InfoRow GetClaimType_InfoRow() {
			C1DataRow row;
			row = this._c1DataRow.GetParentRow("ClaimType_Info - Claims");
			return ((row == null) ? null : new ClaimType_InfoRow(row));
		}
	}
}
