/*
 * Wraps one row of the SportPlan_Athletes view in ds_SportPlans. It exposes two columns,
 * AthleteKey at position 0 and AthleteName at position 1, each with a typed property, a null test,
 * a null setter and a static column name. It declares no relation getters, and Obj returns null
 * for any row not from this view.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_SportPlans
{
    public class SportPlan_AthletesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_AthletesRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null for a null row or for one whose full rowset name is not ds_SportPlans plus
        /// SportPlan_Athletes.
        /// </summary>
        static public SportPlan_AthletesRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("ds_SportPlans", SportPlan_AthletesRow.TableViewName) ? null : new SportPlan_AthletesRow(dataRow);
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
                return "SportPlan_Athletes";
            }
        }

        /// <summary>
        /// Column 0. If the view's two columns swapped places, this Int32 cast would meet a string
        /// and throw InvalidCastException.
        /// </summary>
        public System.Int32 AthleteKey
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

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return "AthleteKey";
            }
        }

        /// <summary>
        /// Column 1, read with a String cast. SetAthleteNameNull is the way to store a database
        /// null here.
        /// </summary>
        public System.String AthleteName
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

        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
    }
}
