/*
 * Holds two wrapper classes that follow the same pattern, one for the CondPlan_Athletes rowset and
 * one for CondPlan_FitTests. Each wraps a single C1DataRow and offers an Obj factory that returns
 * null on a null or mismatched row. Each reads and writes columns by fixed position with null
 * helpers and name strings, and has one parent getter. CondPlan_Athletes goes up to
 * CondPlan_UOMclass, and CondPlan_FitTests goes up to ConditionPlans. Neither class has child
 * relations.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class CondPlan_AthletesRow {
		
		/// <summary>
		/// This is the only state. Edits made through the wrapper go directly into this row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal CondPlan_AthletesRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// Checks against "CondPlan_Athletes". A null row, or one that CheckFullRowsetName rejects,
        /// gives null instead of a wrapper.
        /// </summary>
        public static CondPlan_AthletesRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "CondPlan_Athletes") == false)) {
                return null;
            }
            return (new CondPlan_AthletesRow(row));
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Represents table name (designer generated from active query).
        /// </summary>
        public static string TableName {
            get {
                return "CondPlan_Athletes";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 AthleteKey, 1 AthleteName and 2 UOMClassKey. UOMClassKey is at 2 here but
        /// at 4 in ConditionPlansRow and 1 in CondPlan_FitTestsRow, so positions are
        /// class-specific.
        /// </summary>
        public int AthleteKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }

        public string AthleteName {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(1);
            }
            set {
				this._c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(1);
        }
        public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public int UOMClassKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsUOMClassKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetUOMClassKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }

		/// <summary>
        /// Represents relation to CondPlan_UOMclass.
		/// </summary>
		public CondPlan_UOMclassRow GetCondPlan_UOMclassRow() {
            // Looks up the CondPlan_UOMclass parent through the named relation. If none is found
            // it returns null.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("CondPlan_UOMclass - CondPlan_Athletes");
            if ((parentRow == null)) {
                return null;
			}
			return (new CondPlan_UOMclassRow(parentRow));
		}	
	}
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class CondPlan_FitTestsRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal CondPlan_FitTestsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// Checks against "CondPlan_FitTests" and returns null for a null or non-matching row.
        /// ConditionPlansRow.GetCondPlan_FitTestsRows builds these wrappers directly, without this
        /// check.
        /// </summary>
        public static CondPlan_FitTestsRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "CondPlan_FitTests") == false)) {
                return null;
            }
            return (new CondPlan_FitTestsRow(row));
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Represents table name (designer generated from active query).
        /// </summary>
        public static string TableName {
            get {
                return "CondPlan_FitTests";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 FitTestKey, 1 UOMClassKey, 2 ConditionPlanKey and 3 FitTestDesc.
        /// FitTestKey is at 0 here but at 5 in ConditionPlanTestsRow. The (int) cast needs a boxed
        /// int, so test IsFitTestKeyNull first where null is possible.
        /// </summary>
        public int FitTestKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsFitTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetFitTestKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameFitTestKey {
            get {
                return "FitTestKey";
            }
        }

        public int UOMClassKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(1);
            }
            set {
				this._c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMClassKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
        }
        public void SetUOMClassKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }

        /// <summary>
        /// This is the column at position 2. GetConditionPlansRow finds the parent by relation name
        /// and never reads this value.
        /// </summary>
        public int ConditionPlanKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsConditionPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetConditionPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameConditionPlanKey {
            get {
                return "ConditionPlanKey";
            }
        }

        public string FitTestDesc {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(3);
            }
            set {
				this._c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsFitTestDescNull() {
			return this._c1DataRow.IsFieldValueNull(3);
        }
        public void SetFitTestDescNull() {
			this._c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameFitTestDesc {
            get {
                return "FitTestDesc";
            }
        }

		/// <summary>
        /// Represents relation to ConditionPlans.
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow() {
            // Walks up the relation that ConditionPlansRow.GetCondPlan_FitTestsRows walks down, so
            // the two literals must match. It returns null when there is no parent.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("ConditionPlans - CondPlan_FitTests");
            if ((parentRow == null)) {
                return null;
			}
			return (new ConditionPlansRow(parentRow));
		}	
	}
}
