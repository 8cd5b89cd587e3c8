/*
 * Wraps one row of the ConditionEventScore rowset, giving typed access to its seven columns and
 * links to its two parent rows. Every member works on the single C1DataRow passed in and addresses
 * columns by the fixed ordinals 0 to 6. Each column also has a static name constant for code that
 * needs the column name. Outside code should get instances through Obj, which rejects rows from
 * other rowsets, while ConditionEventTimingRow.GetConditionEventScoreRows builds them directly
 * from child rows. The two parent getters let a score reach both its timing row and its plan test
 * row.
 */
namespace garrelor.DataObjects {
using System.Windows;

	    /// <summary>
	    /// Wrapper for the database row. Provides strongly-typed setter and
	    ///  getter methods, along with methods to get parent- and child- rows
	    ///  along defined relations.
	    /// </summary>
public class ConditionEventScoreRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		internal ConditionEventScoreRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row or for a row from a different rowset; otherwise it wraps the
		/// row.
		/// </summary>
		public static ConditionEventScoreRow Obj(C1.Data.C1DataRow row) {
			if ((row == null) || !row.CheckFullRowsetName("", "ConditionEventScore")) {
				return null;
			}
			return new ConditionEventScoreRow(row);
		}		
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "ConditionEventScore";
			}
		}
		
		
		#region ConditionEventScoreKey

		/// <summary>
		/// Reads ordinal 0 with a direct cast and no null test of its own. Call
		/// IsConditionEventScoreKeyNull first when the value may be empty.
		/// </summary>
		public int ConditionEventScoreKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
                this._c1DataRow.SetFieldValue(0, value);
            }
		}
		public bool IsConditionEventScoreKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionEventScoreKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionEventScoreKey {
			get {
				return "ConditionEventScoreKey";
			}
		}
		#endregion
		#region ConditionEventTimingKey

		public int ConditionEventTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
                this._c1DataRow.SetFieldValue(1, value);
            }
		}
		public bool IsConditionEventTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionEventTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionEventTimingKey {
			get {
				return "ConditionEventTimingKey";
			}
		}
		#endregion
		#region TakenFlag

		/// <summary>
		/// The bool cast unboxes the stored object, so the column must hold a boolean; a value of
		/// any other type fails the cast with InvalidCastException.
		/// </summary>
		public bool TakenFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
                this._c1DataRow.SetFieldValue(2, value);
            }
		}
		public bool IsTakenFlagNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetTakenFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameTakenFlag {
			get {
				return "TakenFlag";
			}
		}
		#endregion
		#region ConditionPlanTestKey

		public int ConditionPlanTestKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
                this._c1DataRow.SetFieldValue(3, value);
            }
		}
		public bool IsConditionPlanTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetConditionPlanTestKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameConditionPlanTestKey {
			get {
				return "ConditionPlanTestKey";
			}
		}
		#endregion
		#region ReadingNotes

		public string ReadingNotes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
                this._c1DataRow.SetFieldValue(4, value);
            }
		}
		public bool IsReadingNotesNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetReadingNotesNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameReadingNotes {
			get {
				return "ReadingNotes";
			}
		}
		#endregion
		#region ActualTestScore

		/// <summary>
		/// Unboxing to float works only when the stored value is a boxed float exactly; a boxed
		/// double would throw InvalidCastException. The column's type and this cast must therefore
		/// change together.
		/// </summary>
		public float ActualTestScore {
			get {
				return ((float)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
                this._c1DataRow.SetFieldValue(5, value);
            }
		}
		public bool IsActualTestScoreNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetActualTestScoreNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameActualTestScore {
			get {
				return "ActualTestScore";
			}
		}
		#endregion
		#region ActualRest

		/// <summary>
		/// Ordinal 6 is the last column wrapped here. Adding or reordering columns in the rowset
		/// shifts these ordinals, and every accessor must be updated to match.
		/// </summary>
		public int ActualRest {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
                this._c1DataRow.SetFieldValue(6, value);
            }
		}
		public bool IsActualRestNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
		public void SetActualRestNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameActualRest {
			get {
				return "ActualRest";
			}
		}
		#endregion
			/// <summary>
			/// Returns null when the row has no parent along this relation.
			/// ConditionEventTimingRow.GetConditionEventScoreRows uses the same relation name to
			/// walk the other way.
			/// </summary>
			public ConditionEventTimingRow GetConditionEventTimingRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionEventTiming - ConditionEventScore");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionEventTimingRow(parentRow);
                }
			}
			/// <summary>
			/// Works the same way as GetConditionEventTimingRow but along the ConditionPlanTests
			/// relation; a score with no linked test row yields null.
			/// </summary>
			public ConditionPlanTestsRow GetConditionPlanTestsRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionPlanTests - ConditionEventScore");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionPlanTestsRow(parentRow);
                }
			}
	}
}
