/*
 * Wraps one row of the SportPlan_Timing view in ds_SportPlans. It exposes DayTimingKey at position
 * 0 and DayTimingDesc at position 1 as typed properties, each with a null test, a null setter and
 * a static column name. This class declares no relation getters. Obj returns null for a null row
 * or one from another view.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlan_TimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_TimingRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one whose full rowset name is not ds_SportPlans plus
        /// SportPlan_Timing.
        /// </summary>
        static public SportPlan_TimingRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlan_TimingRow.TableViewName) ? null : new SportPlan_TimingRow(dataRow);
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
                return "SportPlan_Timing";
            }
        }

        /// <summary>
        /// Column 0. Since both accessors use positions, swapping the view's two columns would make
        /// this Int32 cast throw InvalidCastException on a string.
        /// </summary>
        public System.Int32 DayTimingKey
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

        public bool IsDayTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetDayTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameDayTimingKey
        {
            get
            {
                return "DayTimingKey";
            }
        }

        /// <summary>
        /// Column 1. IsDayTimingDescNull lets a caller check for a database null before reading.
        /// </summary>
        public System.String DayTimingDesc
        {
            get
            {
                return (System.String)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsDayTimingDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetDayTimingDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameDayTimingDesc
        {
            get
            {
                return "DayTimingDesc";
            }
        }
    }
}
