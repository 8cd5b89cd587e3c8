/*
 * Wraps one row of the SportPlan_TimingInfo view in ds_SportPlans and maps four columns, positions
 * 0 to 3, to typed properties with null-test and null-set helpers. GetSportPlanTimingRow reaches
 * the owning SportPlanTiming row through the relation name declared on SportPlanTimingRow, the
 * same one that class uses to list these rows. Unlike the other columns, the last column's name
 * contains a space while its property uses an underscore.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlan_TimingInfoRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_TimingInfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one not in ds_SportPlans.SportPlan_TimingInfo. Otherwise it
        /// wraps the row.
        /// </summary>
        static public SportPlan_TimingInfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlan_TimingInfoRow.TableViewName) ? null : new SportPlan_TimingInfoRow(dataRow);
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
                return "SportPlan_TimingInfo";
            }
        }

        /// <summary>
        /// Column 0 holds a timing key, yet GetSportPlanTimingRow resolves the parent through the
        /// named relation rather than through this value.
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
        /// DayNbr at position 1. Nothing in this class sorts by it.
        /// </summary>
        public System.Int32 DayNbr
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

        public bool IsDayNbrNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetDayNbrNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameDayNbr
        {
            get
            {
                return "DayNbr";
            }
        }

        public System.String DayTimingDesc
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

        public bool IsDayTimingDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetDayTimingDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameDayTimingDesc
        {
            get
            {
                return "DayTimingDesc";
            }
        }

        /// <summary>
        /// The property name uses an underscore, but FieldNameTiming_Info returns the column name
        /// with a space. The accessors go by position 3, so only code that looks the column up by
        /// name needs the spaced string.
        /// </summary>
        public System.String Timing_Info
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

        public bool IsTiming_InfoNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetTiming_InfoNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Returns "Timing Info" with a space, not the property's identifier. Code that builds a
        /// column name from the property name would not match it.
        /// </summary>
        public static string FieldNameTiming_Info
        {
            get
            {
                return "Timing Info";
            }
        }

        /// <summary>
        /// Returns null when the relation yields no parent. Otherwise it returns a new wrapper each
        /// call, built without Obj's check.
        /// </summary>
        public SportPlanTimingRow GetSportPlanTimingRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlanTimingRow.RelationNameSportPlanTiming___SportPlan_TimingInfo);
            return parentRow == null ? null : new SportPlanTimingRow(parentRow);
        }
    }
}
