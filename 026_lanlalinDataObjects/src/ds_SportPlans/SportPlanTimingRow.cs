/*
 * Wraps one row of the SportPlanTiming view in ds_SportPlans and maps seven columns, positions 0
 * to 6, to typed properties, each with a null test and a null setter. It sits in the middle of a
 * chain. GetSportPlansRow climbs to the owning plan, and two child getters descend to
 * SportPlanTraining and SportPlan_TimingInfo rows. The two child relation names are declared here,
 * and the child classes reuse them to reach back to this row. Renaming either string therefore
 * changes navigation in both directions.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlanTimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlanTimingRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Gives null for a null row or for one from any view other than
        /// ds_SportPlans.SportPlanTiming. Otherwise it wraps the row.
        /// </summary>
        static public SportPlanTimingRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlanTimingRow.TableViewName) ? null : new SportPlanTimingRow(dataRow);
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
                return "SportPlanTiming";
            }
        }

        /// <summary>
        /// Positions 0 to 6 are fixed in the accessors of this class. Inserting or reordering a
        /// column in the view would move every later property onto the wrong column, and a cast
        /// such as Int32 on a string value would then throw InvalidCastException.
        /// </summary>
        public System.Int32 SportPlanTimingKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsSportPlanTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportPlanTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportPlanTimingKey
        {
            get
            {
                return "SportPlanTimingKey";
            }
        }

        /// <summary>
        /// GetSportPlansRow does not read this value. It finds the parent through the relation name
        /// that SportPlansRow declares.
        /// </summary>
        public System.Int32 SportPlanKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsSportPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSportPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSportPlanKey
        {
            get
            {
                return "SportPlanKey";
            }
        }

        public System.Boolean ActiveFlag
        {
            get
            {
                return (System.Boolean)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        /// <summary>
        /// DayNbr is a plain Int32 column at position 3. Nothing in this class sorts or groups rows
        /// by it.
        /// </summary>
        public System.Int32 DayNbr
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsDayNbrNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetDayNbrNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameDayNbr
        {
            get
            {
                return "DayNbr";
            }
        }

        public System.Int32 TimingKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameTimingKey
        {
            get
            {
                return "TimingKey";
            }
        }

        /// <summary>
        /// Notes is a string column at position 5. Like the other columns, it has IsNotesNull and
        /// SetNotesNull for database nulls.
        /// </summary>
        public System.String Notes
        {
            get
            {
                return (System.String)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsNotesNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetNotesNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// WeekPatternKey at position 6 is only stored here. No getter in this class follows it to
        /// another row.
        /// </summary>
        public System.Int32 WeekPatternKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsWeekPatternKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetWeekPatternKeyNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameWeekPatternKey
        {
            get
            {
                return "WeekPatternKey";
            }
        }

        /// <summary>
        /// Uses the relation name owned by SportPlansRow. Returns null when no parent is found, and
        /// otherwise a new wrapper each call.
        /// </summary>
        public SportPlansRow GetSportPlansRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlansRow.RelationNameSportPlans___SportPlanTiming);
            return parentRow == null ? null : new SportPlansRow(parentRow);
        }

        /// <summary>
        /// Wraps each child row in the order GetChildRows returns them, using the unchecked
        /// internal constructor. For example, three child rows give an array of length 3 with
        /// wrappers at indices 0, 1 and 2. With no children the array has length 0.
        /// </summary>
        public SportPlanTrainingRow[] GetSportPlanTrainingRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlanTimingRow.RelationNameSportPlanTiming___SportPlanTraining);
            SportPlanTrainingRow[] rows = new SportPlanTrainingRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new SportPlanTrainingRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// SportPlanTrainingRow.GetSportPlanTimingRow reads this same string. It has to match the
        /// relation's name in the dataset for navigation to work in either direction.
        /// </summary>
        public static string RelationNameSportPlanTiming___SportPlanTraining
        {
            get
            {
                return "SportPlanTiming - SportPlanTraining";
            }
        }

        /// <summary>
        /// Same loop as GetSportPlanTrainingRows, but over the SportPlan_TimingInfo relation. It
        /// returns a zero-length array when there are no children.
        /// </summary>
        public SportPlan_TimingInfoRow[] GetSportPlan_TimingInfoRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlanTimingRow.RelationNameSportPlanTiming___SportPlan_TimingInfo);
            SportPlan_TimingInfoRow[] rows = new SportPlan_TimingInfoRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new SportPlan_TimingInfoRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// SportPlan_TimingInfoRow.GetSportPlanTimingRow also reads this string to reach this row
        /// from its children.
        /// </summary>
        public static string RelationNameSportPlanTiming___SportPlan_TimingInfo
        {
            get
            {
                return "SportPlanTiming - SportPlan_TimingInfo";
            }
        }
    }
}
