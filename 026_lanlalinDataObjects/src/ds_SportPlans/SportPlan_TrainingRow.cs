/*
 * Wraps one row of the SportPlan_Training view in ds_SportPlans and maps six columns, positions 0
 * to 5, to typed properties with null-test and null-set helpers. GetSportPlansRow reaches the
 * owning plan through the relation name declared on SportPlansRow, the same one SportPlansRow uses
 * to list these rows. Two of the column names returned by the static name properties contain a
 * space, so they differ from the property identifiers.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlan_TrainingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_TrainingRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one not in ds_SportPlans.SportPlan_Training. Otherwise it
        /// wraps the row.
        /// </summary>
        static public SportPlan_TrainingRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlan_TrainingRow.TableViewName) ? null : new SportPlan_TrainingRow(dataRow);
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
                return "SportPlan_Training";
            }
        }

        /// <summary>
        /// Column 0. Every accessor here addresses its column by position, so the view's column
        /// order must match these numbers.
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
        /// SportKey and SportTrainingKey are stored values only. This class has no getter that
        /// resolves either one to another row.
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

        public System.Int32 SportTrainingKey
        {
            get
            {
                return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsSportTrainingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSportTrainingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSportTrainingKey
        {
            get
            {
                return "SportTrainingKey";
            }
        }

        /// <summary>
        /// TrainingUnitName at position 3 and Training_Unit at position 5 are separate columns.
        /// Their property names differ only in spacing and underscore.
        /// </summary>
        public System.String TrainingUnitName
        {
            get
            {
                return (System.String)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsTrainingUnitNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetTrainingUnitNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameTrainingUnitName
        {
            get
            {
                return "TrainingUnitName";
            }
        }

        public System.String TrainingGroupDesc
        {
            get
            {
                return (System.String)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsTrainingGroupDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetTrainingGroupDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameTrainingGroupDesc
        {
            get
            {
                return "TrainingGroupDesc";
            }
        }

        /// <summary>
        /// The property uses an underscore, while FieldNameTraining_Unit returns the column name
        /// with a space. Reads and writes go by position 5, so the spaced name matters only for
        /// lookups by name.
        /// </summary>
        public System.String Training_Unit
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

        public bool IsTraining_UnitNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetTraining_UnitNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Returns "Training Unit" with a space, not "Training_Unit".
        /// </summary>
        public static string FieldNameTraining_Unit
        {
            get
            {
                return "Training Unit";
            }
        }

        /// <summary>
        /// Returns null when the relation yields no parent. Otherwise it returns a new wrapper,
        /// built each call without Obj's check.
        /// </summary>
        public SportPlansRow GetSportPlansRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlansRow.RelationNameSportPlans___SportPlan_Training);
            return parentRow == null ? null : new SportPlansRow(parentRow);
        }
    }
}
