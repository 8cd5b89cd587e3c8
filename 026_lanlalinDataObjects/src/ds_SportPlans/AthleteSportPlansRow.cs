/*
 * Wraps one C1DataRow from the AthleteSportPlans table view of the ds_SportPlans dataset and
 * exposes its four columns as typed properties. Each property reads or writes by column position,
 * 0 to 3, and each has a null test and a null setter beside it. Obj is the checked entry point: it
 * returns null unless the row belongs to this view. The internal constructor wraps a row without
 * any check and is what SportPlansRow uses when it lists its children. GetSportPlansRow walks back
 * up the relation whose name SportPlansRow defines, so both directions depend on that one string.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class AthleteSportPlansRow
    {
        /// <summary>
        /// The wrapped row. Every property and method reads or writes through it, and the class
        /// keeps no other state, so changes are visible to anything else holding the same row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal AthleteSportPlansRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns null for a null row, or for a row whose full rowset name is not ds_SportPlans
        /// plus AthleteSportPlans. Callers can test the result instead of wrapping a row from the
        /// wrong view.
        /// </summary>
        static public AthleteSportPlansRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", AthleteSportPlansRow.TableViewName) ? null : new AthleteSportPlansRow(dataRow);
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
                return "AthleteSportPlans";
            }
        }

        /// <summary>
        /// This property uses column 0, and the accessors below use 1 to 3. Access is by position,
        /// not by the name in FieldNameAthleteSportPlanKey, so reordering the view's columns would
        /// point each property at different data.
        /// </summary>
        public System.Int32 AthleteSportPlanKey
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

        /// <summary>
        /// Int32 cannot hold null, so this method and SetAthleteSportPlanKeyNull are the class's
        /// only way to test for or store a database null in column 0.
        /// </summary>
        public bool IsAthleteSportPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetAthleteSportPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteSportPlanKey
        {
            get
            {
                return "AthleteSportPlanKey";
            }
        }

        public System.Int32 AthleteKey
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

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return "AthleteKey";
            }
        }

        public System.Int32 SportPlanKey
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

        public bool IsSportPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSportPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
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
        /// Returns null when the relation yields no parent. Otherwise it builds a new wrapper on
        /// every call through the unchecked constructor.
        /// </summary>
        public SportPlansRow GetSportPlansRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlansRow.RelationNameSportPlans___AthleteSportPlans);
            return parentRow == null ? null : new SportPlansRow(parentRow);
        }
    }
}
