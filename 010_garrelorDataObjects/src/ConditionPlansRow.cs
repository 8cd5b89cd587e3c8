/*
 * Wraps one C1DataRow of the ConditionPlans rowset. It exposes six positional columns, each with
 * null test, null setter and name string, and it follows relations in both directions. Four
 * methods return child arrays for AthleteConditionPlans, ConditionPlanDays, CondPlan_FitTests and
 * CondPlan_Pattern. GetCondPlan_UOMclassRow returns the single CondPlan_UOMclass parent or null.
 * Obj is the checked way in from outside the assembly. Relation methods build new wrappers each
 * call, and the wrapped row is the only state.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class ConditionPlansRow {
		
		/// <summary>
		/// All reads and writes go through this reference, so changes land in the C1DataRow itself
		/// rather than in a copy.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// CondPlan_FitTestsRow.GetConditionPlansRow calls this directly on the parent row it
		/// found, so wrappers made there skip Obj's rowset check.
		/// </summary>
		internal ConditionPlansRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// If CheckFullRowsetName("", "ConditionPlans") is false, Obj returns null. This prevents a
        /// wrapper whose ordinals would index another rowset's columns.
        /// </summary>
        public static ConditionPlansRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "ConditionPlans") == false)) {
                return null;
            }
            return (new ConditionPlansRow(row));
        }

        /// <summary>
        /// Returns the wrapped row itself, for C1.Data calls that the typed members do not cover.
        /// </summary>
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
                return "ConditionPlans";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 ConditionPlanKey, 1 ConditionPlanName, 2 Notes, 3 ActiveFlag, 4
        /// UOMClassKey and 5 WeekFrequencyKey. Notes is at 2 here but at 3 in ConditionPlanTestsRow
        /// and 4 in ConditionPlanTimingRow, so ordinals cannot be copied between classes.
        /// </summary>
        public int ConditionPlanKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsConditionPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetConditionPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameConditionPlanKey {
            get {
                return "ConditionPlanKey";
            }
        }

        public string ConditionPlanName {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(1);
            }
            set {
				this._c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsConditionPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(1);
        }
        public void SetConditionPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameConditionPlanName {
            get {
                return "ConditionPlanName";
            }
        }

        public string Notes {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }

        public bool ActiveFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(3);
            }
            set {
				this._c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(3);
        }
        public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }

        /// <summary>
        /// This is the column at position 4. GetCondPlan_UOMclassRow below finds its parent through
        /// a named relation, and the wrapper never reads this value to do so.
        /// </summary>
        public int UOMClassKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(4);
            }
            set {
				this._c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsUOMClassKeyNull() {
			return this._c1DataRow.IsFieldValueNull(4);
        }
        public void SetUOMClassKeyNull() {
			this._c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }

        public int WeekFrequencyKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(5);
            }
            set {
				this._c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsWeekFrequencyKeyNull() {
			return this._c1DataRow.IsFieldValueNull(5);
        }
        public void SetWeekFrequencyKeyNull() {
			this._c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameWeekFrequencyKey {
            get {
                return "WeekFrequencyKey";
            }
        }

		/// <summary>
        /// Represents relation to AthleteConditionPlans.
		/// </summary>
		public AthleteConditionPlansRow[] GetAthleteConditionPlansRows() {
            // Each call wraps every row GetChildRows returns, in the same order, as a new
            // AthleteConditionPlansRow. For example, two child rows give a two-element array whose
            // entries wrap childRows[0] and childRows[1].
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlans - AthleteConditionPlans");
            int count = childRows.Length;
			// The count comes from Length and is never negative, so the uint cast is lossless.
			// With no children the array is empty.
			AthleteConditionPlansRow[] array = new AthleteConditionPlansRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new AthleteConditionPlansRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlans___AthleteConditionPlans {
            get {
                return "ConditionPlans - AthleteConditionPlans";
            }
        }

		/// <summary>
        /// Represents relation to ConditionPlanDays.
		/// </summary>
		public ConditionPlanDaysRow[] GetConditionPlanDaysRows() {
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlans - ConditionPlanDays");
            int count = childRows.Length;
			ConditionPlanDaysRow[] array = new ConditionPlanDaysRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new ConditionPlanDaysRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlans___ConditionPlanDays {
            get {
                return "ConditionPlans - ConditionPlanDays";
            }
        }

		/// <summary>
        /// Represents relation to CondPlan_FitTests.
		/// </summary>
		public CondPlan_FitTestsRow[] GetCondPlan_FitTestsRows() {
            // CondPlan_FitTestsRow.GetConditionPlansRow walks this same relation upward. Its
            // literal, this one and RelationNameConditionPlans___CondPlan_FitTests must all stay
            // identical.
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlans - CondPlan_FitTests");
            int count = childRows.Length;
			CondPlan_FitTestsRow[] array = new CondPlan_FitTestsRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new CondPlan_FitTestsRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlans___CondPlan_FitTests {
            get {
                return "ConditionPlans - CondPlan_FitTests";
            }
        }

		/// <summary>
        /// Represents relation to CondPlan_Pattern.
		/// </summary>
		public CondPlan_PatternRow[] GetCondPlan_PatternRows() {
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlans - CondPlan_Pattern");
            int count = childRows.Length;
			CondPlan_PatternRow[] array = new CondPlan_PatternRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new CondPlan_PatternRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlans___CondPlan_Pattern {
            get {
                return "ConditionPlans - CondPlan_Pattern";
            }
        }

		/// <summary>
        /// Represents relation to CondPlan_UOMclass.
		/// </summary>
		public CondPlan_UOMclassRow GetCondPlan_UOMclassRow() {
            // When the CondPlan_UOMclass parent is missing this returns null. Otherwise it returns
            // a fresh wrapper, so two calls give two distinct objects over the same row.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("CondPlan_UOMclass - ConditionPlans");
            if ((parentRow == null)) {
                return null;
			}
			return (new CondPlan_UOMclassRow(parentRow));
		}	
	}
}
