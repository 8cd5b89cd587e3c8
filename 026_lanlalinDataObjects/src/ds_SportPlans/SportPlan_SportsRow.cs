/*
 * Wraps one row of the SportPlan_Sports view in ds_SportPlans. It exposes SportKey at position 0
 * and SportDesc at position 1 as typed properties, each with a null test, a null setter and a
 * static column name. It has no relation getters, and Obj rejects rows from any other view by
 * returning null.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlan_SportsRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_SportsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one whose full rowset name is not ds_SportPlans plus
        /// SportPlan_Sports.
        /// </summary>
        static public SportPlan_SportsRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlan_SportsRow.TableViewName) ? null : new SportPlan_SportsRow(dataRow);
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
                return "SportPlan_Sports";
            }
        }

        /// <summary>
        /// Column 0. Access is by position, so if SportDesc were moved ahead of it, this Int32 cast
        /// would throw InvalidCastException on a string.
        /// </summary>
        public System.Int32 SportKey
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

        public bool IsSportKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportKey
        {
            get
            {
                return "SportKey";
            }
        }

        /// <summary>
        /// Column 1. IsSportDescNull lets callers check for a database null before reading.
        /// </summary>
        public System.String SportDesc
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

        public bool IsSportDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSportDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSportDesc
        {
            get
            {
                return "SportDesc";
            }
        }
    }
}
