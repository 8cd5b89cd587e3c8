/*
 * Wraps one row of the SportPlanTraining view in ds_SportPlans and maps six columns, positions 0
 * to 5, to typed properties with null-test and null-set helpers. It is the lowest level of the
 * plan, timing and training chain. GetSportPlanTimingRow returns the owning timing row through the
 * relation name declared on SportPlanTimingRow, the same name that class uses to list these rows.
 * Rows reached from the parent are wrapped without any check, while Obj verifies the rowset name
 * for rows obtained elsewhere.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlanTrainingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlanTrainingRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns null for a null row or for a row not in ds_SportPlans.SportPlanTraining.
        /// Otherwise it wraps the row.
        /// </summary>
        static public SportPlanTrainingRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlanTrainingRow.TableViewName) ? null : new SportPlanTrainingRow(dataRow);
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
                return "SportPlanTraining";
            }
        }

        /// <summary>
        /// Column 0. All six accessors address columns by position, so the view's column order must
        /// stay as these numbers assume.
        /// </summary>
        public System.Int32 SportPlanTrainingKey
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

        public bool IsSportPlanTrainingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportPlanTrainingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportPlanTrainingKey
        {
            get
            {
                return "SportPlanTrainingKey";
            }
        }

        /// <summary>
        /// GetSportPlanTimingRow does not consult this value. It follows the named relation
        /// instead.
        /// </summary>
        public System.Int32 SportPlanTimingKey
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

        public bool IsSportPlanTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSportPlanTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSportPlanTimingKey
        {
            get
            {
                return "SportPlanTimingKey";
            }
        }

        /// <summary>
        /// SportTrainingKey at position 2 is stored only. This class has no getter that resolves it
        /// to another row.
        /// </summary>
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
        /// The only string column here. IsNotesNull and SetNotesNull handle its database null the
        /// same way as for the Int32 columns.
        /// </summary>
        public System.String Notes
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

        public bool IsNotesNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetNotesNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// SeqNbr is a plain Int32 column. Nothing here orders rows by it, and the parent's
        /// GetSportPlanTrainingRows returns rows in the order the relation yields them.
        /// </summary>
        public System.Int32 SeqNbr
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

        public bool IsSeqNbrNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetSeqNbrNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameSeqNbr
        {
            get
            {
                return "SeqNbr";
            }
        }

        /// <summary>
        /// Returns null when no parent timing row is found. Otherwise it returns a new wrapper, so
        /// two calls give two distinct objects over the same underlying row.
        /// </summary>
        public SportPlanTimingRow GetSportPlanTimingRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlanTimingRow.RelationNameSportPlanTiming___SportPlanTraining);
            return parentRow == null ? null : new SportPlanTimingRow(parentRow);
        }
    }
}
