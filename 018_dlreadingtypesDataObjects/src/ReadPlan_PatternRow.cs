/*
 * Gives typed access to one row of the ReadPlan_Pattern rowset. Its seven columns, at ordinals 0
 * to 6, mix integer keys with descriptive strings, and every read and write goes through the held
 * C1DataRow. Each column has a property, a null test, a null setter and a static name constant for
 * code that needs the column by name. Obj is the checked way in, and GetReadingPlansRow navigates
 * upward through the ReadingPlans relation.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadPlan_PatternRow
    {
        /// <summary>
        /// This row is the wrapper's only state and nothing is cached, so a value set through
        /// another wrapper over the same C1DataRow object shows up at the next read.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadPlan_PatternRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Yields null for a null row or for one whose full rowset name is not ReadPlan_Pattern, so
        /// callers test the result rather than catch an exception.
        /// </summary>
        public static ReadPlan_PatternRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadPlan_Pattern") ? new ReadPlan_PatternRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadPlan_Pattern"; } }


        /// <summary>
        /// Ordinal 0. The getter unboxes with (int), which works only for a stored Int32, so test
        /// IsWeekPatternKeyNull first when the field may be empty.
        /// </summary>
        public int WeekPatternKey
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

        public bool IsWeekPatternKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetWeekPatternKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWeekPatternKey
        {
            get
            {
                return "WeekPatternKey";
            }
        }

        /// <summary>
        /// Ordinal 1. Like the other value-type columns, a null field has to be written through
        /// SetReadingPlanKeyNull, because an int cannot hold null.
        /// </summary>
        public int ReadingPlanKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsReadingPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingPlanKey
        {
            get
            {
                return "ReadingPlanKey";
            }
        }

        public int WeekFrequencyKey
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

        public bool IsWeekFrequencyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetWeekFrequencyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameWeekFrequencyKey
        {
            get
            {
                return "WeekFrequencyKey";
            }
        }

        /// <summary>
        /// Ordinals 3 to 5 hold strings. The getter casts with (string), which throws
        /// InvalidCastException if the stored object is not a string.
        /// </summary>
        public string WeekFrequencyDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsWeekFrequencyDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetWeekFrequencyDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameWeekFrequencyDesc
        {
            get
            {
                return "WeekFrequencyDesc";
            }
        }

        public string WeekDayDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsWeekDayDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetWeekDayDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWeekDayDesc
        {
            get
            {
                return "WeekDayDesc";
            }
        }

        public string WeekDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsWeekDescNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetWeekDescNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameWeekDesc
        {
            get
            {
                return "WeekDesc";
            }
        }

        /// <summary>
        /// Ordinal 6. The property is named Pattern_Desc, but FieldNamePattern_Desc returns the
        /// column name with a space, so name-based lookups must use that constant rather than the
        /// property name.
        /// </summary>
        public string Pattern_Desc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsPattern_DescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetPattern_DescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNamePattern_Desc
        {
            get
            {
                return "Pattern Desc";
            }
        }

        public ReadingPlansRow GetReadingPlansRow()
        {
            // Returns null when the row has no ReadingPlans parent under this relation. The
            // relation string has to match the schema's relation name character for character,
            // including the spaces around the dash.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlans - ReadPlan_Pattern");
            return parentRow == null ? null : new ReadingPlansRow(parentRow);
        }
    }
}
