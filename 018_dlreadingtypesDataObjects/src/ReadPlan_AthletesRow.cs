/*
 * Wraps one ReadPlan_Athletes row in typed members. Each property reads or writes a column by its
 * ordinal through the held C1DataRow, and each column has an Is...Null and Set...Null pair for
 * nulls. Obj checks the rowset before wrapping a row, and GetReadPlan_UOMclassRow climbs a named
 * relation to the parent row.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadPlan_AthletesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadPlan_AthletesRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns null, not an exception, when the row is null or belongs to another rowset.
        /// Outside this assembly it is the only way to build a wrapper, because the constructor is
        /// internal.
        /// </summary>
        public static ReadPlan_AthletesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadPlan_Athletes") ? new ReadPlan_AthletesRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadPlan_Athletes"; } }


        /// <summary>
        /// Ordinals must follow the rowset's column order: 0 AthleteKey, 1 AthleteName, 2
        /// UOMClassKey. The (int) unbox succeeds only for a boxed Int32, so check IsAthleteKeyNull
        /// first when the field may be empty.
        /// </summary>
        public int AthleteKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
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

        public string AthleteName
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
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

        public int UOMClassKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsUOMClassKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetUOMClassKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameUOMClassKey
        {
            get
            {
                return "UOMClassKey";
            }
        }

        public ReadPlan_UOMclassRow GetReadPlan_UOMclassRow()
        {
            // Returns null when no parent exists under this relation. The parent is wrapped
            // directly, without the rowset check that Obj makes.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadPlan_UOMclass - ReadPlan_Athletes");
            return parentRow == null ? null : new ReadPlan_UOMclassRow(parentRow);
        }
    }
}
