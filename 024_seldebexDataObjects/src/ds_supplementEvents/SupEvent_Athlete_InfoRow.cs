/*
 * Wraps one C1DataRow of the SupEvent_Athlete_Info table in the ds_supplementEvents dataset and
 * exposes its five columns by ordinal position as typed properties. Each column also has an
 * IsXNull test, a SetXNull method and a static FieldNameX string holding the column name. Two
 * navigation methods return the SupplementEventsRow and SupEvent_AthleteCostRow children reached
 * through named relations, each child wrapped in its own typed class.
 */
using System;
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupEvent_Athlete_InfoRow {
		
		/// <summary>
		/// The wrapped row. Every property reads and writes through it, and the wrapper holds no
		/// values of its own, so changes land in the underlying row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupEvent_Athlete_InfoRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row, and also when CheckFullRowsetName reports that the row does
		/// not belong to ds_supplementEvents/SupEvent_Athlete_Info. Callers must therefore
		/// null-check the result; no exception is thrown.
		/// </summary>
		public static SupEvent_Athlete_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupEvent_Athlete_Info") == false)) {
				return null;
			}
			return new SupEvent_Athlete_InfoRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupEvent_Athlete_Info";
			}
		}
		
		/// <summary>
		/// Column 0. The getter unboxes straight to int, so a stored value of another boxed type
		/// throws InvalidCastException. A plain int cannot hold null, which is what the
		/// IsTestGroupSubjectKeyNull/SetTestGroupSubjectKeyNull pair is for.
		/// </summary>
		public int TestGroupSubjectKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsTestGroupSubjectKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetTestGroupSubjectKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameTestGroupSubjectKey {
			get {
				return "TestGroupSubjectKey";
			}
		}
		
		public string AthleteName {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsAthleteNameNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName {
			get {
				return "AthleteName";
			}
		}
		
		public string TestGroupName {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(2)));
			}
			set {
				this.Row.SetFieldValue(2, value);
			}
		}
		
		public bool IsTestGroupNameNull() {
			return this.Row.IsFieldValueNull(2);
		}
		
		public void SetTestGroupNameNull() {
			this.Row.SetFieldValueNull(2);
		}
		
		public static string FieldNameTestGroupName {
			get {
				return "TestGroupName";
			}
		}
		
		public System.DateTime Group_Start_Date {
			get {
				return ((System.DateTime)(this.Row.GetFieldValueNotNull(3)));
			}
			set {
				this.Row.SetFieldValue(3, value);
			}
		}
		
		public bool IsGroup_Start_DateNull() {
			return this.Row.IsFieldValueNull(3);
		}
		
		public void SetGroup_Start_DateNull() {
			this.Row.SetFieldValueNull(3);
		}
		
		/// <summary>
		/// The column name contains spaces while the property uses underscores, so filters or
		/// bindings built by column name must use this string, not the property name.
		/// </summary>
		public static string FieldNameGroup_Start_Date {
			get {
				return "Group Start Date";
			}
		}
		
		public string StudyName {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(4)));
			}
			set {
				this.Row.SetFieldValue(4, value);
			}
		}
		
		public bool IsStudyNameNull() {
			return this.Row.IsFieldValueNull(4);
		}
		
		public void SetStudyNameNull() {
			this.Row.SetFieldValueNull(4);
		}
		
		public static string FieldNameStudyName {
			get {
				return "StudyName";
			}
		}
		
		/// <summary>
		/// Fetches the child rows through the relation named below and wraps each one in a
		/// SupplementEventsRow, keeping their order; with no children the result is an empty array.
		/// SupplementEventsRow.GetSupEvent_Athlete_InfoRow walks the same relation back up to this
		/// parent.
		/// </summary>
		public SupplementEventsRow[] GetSupplementEventsRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupEvent_Athlete_Info - SupplementEvents");
			int tempCount = tempRows.Length;
			// Length is never negative, so the checked uint conversion cannot throw here; the
			// array is sized to exactly the child count.
			SupplementEventsRow[] rows = new SupplementEventsRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupplementEventsRow(tempRows[i]);
			}
			return rows;
		}
		/// <summary>
		/// Repeats the literal passed to GetChildRows above, and the two must change together or
		/// lookups by this name will target a different relation.
		/// </summary>
		public static string RelationNameSupEvent_Athlete_Info___SupplementEvents {
			get {
				return "SupEvent_Athlete_Info - SupplementEvents";
			}
		}
		
		/// <summary>
		/// Same copy-and-wrap loop, for the SupEvent_AthleteCost children.
		/// </summary>
		public SupEvent_AthleteCostRow[] GetSupEvent_AthleteCostRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupEvent_Athlete_Info - SupEvent_AthleteCost");
			int tempCount = tempRows.Length;
			SupEvent_AthleteCostRow[] rows = new SupEvent_AthleteCostRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupEvent_AthleteCostRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupEvent_Athlete_Info___SupEvent_AthleteCost {
			get {
				return "SupEvent_Athlete_Info - SupEvent_AthleteCost";
			}
		}
	}
}
