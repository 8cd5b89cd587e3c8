/*
 * Wraps one row of the SportPlans view in ds_SportPlans and is the top of the plan hierarchy. Six
 * columns, positions 0 to 5, are exposed as typed properties with null-test and null-set helpers.
 * Four getters list child rows over named relations, each wrapping the children in a new array.
 * Three of those relation names are also read by the child classes (SportPlanTimingRow,
 * SportPlan_TrainingRow and AthleteSportPlansRow) to climb back here. Changing one of these
 * strings therefore affects navigation both down from and up to this row.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlansRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlansRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one whose full rowset name is not ds_SportPlans plus
        /// SportPlans. Otherwise it wraps the row.
        /// </summary>
        static public SportPlansRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlansRow.TableViewName) ? null : new SportPlansRow(dataRow);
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
                return "SportPlans";
            }
        }

        /// <summary>
        /// Column 0. All accessors use positions 0 to 5, so reordering the view's columns would
        /// move properties onto other data and could make the casts throw InvalidCastException.
        /// </summary>
        public System.Int32 SportPlanKey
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

        public bool IsSportPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportPlanKey
        {
            get
            {
                return "SportPlanKey";
            }
        }

        /// <summary>
        /// SportKey at position 1 is stored only. This class has no getter to a sports row.
        /// </summary>
        public System.Int32 SportKey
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

        public bool IsSportKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSportKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSportKey
        {
            get
            {
                return "SportKey";
            }
        }

        public System.String SportPlanName
        {
            get
            {
                return (System.String)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsSportPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSportPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSportPlanName
        {
            get
            {
                return "SportPlanName";
            }
        }

        public System.Boolean ActiveFlag
        {
            get
            {
                return (System.Boolean)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        /// <summary>
        /// WeekFrequencyKey and DistanceUOMKey are plain Int32 columns. Nothing in this class looks
        /// them up.
        /// </summary>
        public System.Int32 WeekFrequencyKey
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

        public bool IsWeekFrequencyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetWeekFrequencyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWeekFrequencyKey
        {
            get
            {
                return "WeekFrequencyKey";
            }
        }

        public System.Int32 DistanceUOMKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsDistanceUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetDistanceUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameDistanceUOMKey
        {
            get
            {
                return "DistanceUOMKey";
            }
        }

        /// <summary>
        /// Wraps each child timing row in the order GetChildRows returns them, using the unchecked
        /// internal constructor. With no children the array has length 0. For example, two children
        /// give wrappers at indices 0 and 1. Each call builds new wrapper objects.
        /// </summary>
        public SportPlanTimingRow[] GetSportPlanTimingRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlansRow.RelationNameSportPlans___SportPlanTiming);
            SportPlanTimingRow[] rows = new SportPlanTimingRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new SportPlanTimingRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// SportPlanTimingRow.GetSportPlansRow reads this string too, so it must equal the
        /// relation's name in the dataset for navigation in either direction.
        /// </summary>
        public static string RelationNameSportPlans___SportPlanTiming
        {
            get
            {
                return "SportPlans - SportPlanTiming";
            }
        }

        /// <summary>
        /// Same pattern as GetSportPlanTimingRows, over the SportPlan_Training relation.
        /// </summary>
        public SportPlan_TrainingRow[] GetSportPlan_TrainingRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlansRow.RelationNameSportPlans___SportPlan_Training);
            SportPlan_TrainingRow[] rows = new SportPlan_TrainingRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new SportPlan_TrainingRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// SportPlan_TrainingRow.GetSportPlansRow uses this string to climb back to the plan.
        /// </summary>
        public static string RelationNameSportPlans___SportPlan_Training
        {
            get
            {
                return "SportPlans - SportPlan_Training";
            }
        }

        /// <summary>
        /// Same loop over the AthleteSportPlans relation. A plan with no linked rows gives a
        /// zero-length array.
        /// </summary>
        public AthleteSportPlansRow[] GetAthleteSportPlansRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlansRow.RelationNameSportPlans___AthleteSportPlans);
            AthleteSportPlansRow[] rows = new AthleteSportPlansRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new AthleteSportPlansRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// AthleteSportPlansRow.GetSportPlansRow uses this string to reach the plan from a link
        /// row.
        /// </summary>
        public static string RelationNameSportPlans___AthleteSportPlans
        {
            get
            {
                return "SportPlans - AthleteSportPlans";
            }
        }

        /// <summary>
        /// Same loop over the SportPlan_Pattern relation. Each child is wrapped in a
        /// SportPlan_PatternRow.
        /// </summary>
        public SportPlan_PatternRow[] GetSportPlan_PatternRows()
        {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(SportPlansRow.RelationNameSportPlans___SportPlan_Pattern);
            SportPlan_PatternRow[] rows = new SportPlan_PatternRow[childRows.Length];
            for (int i = 0; i < childRows.Length; i++)
            {
                rows[i] = new SportPlan_PatternRow(childRows[i]);
            }
            return rows;
        }

        public static string RelationNameSportPlans___SportPlan_Pattern
        {
            get
            {
                return "SportPlans - SportPlan_Pattern";
            }
        }
    }
}
