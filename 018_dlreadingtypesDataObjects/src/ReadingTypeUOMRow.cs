/*
 * Wraps one ReadingTypeUOM row: integer keys and an active flag at ordinals 0 to 3, then four
 * float bounds at ordinals 4 to 7. Each column is read and written through the held C1DataRow and
 * has a null test, a null setter and a name constant. GetReadingTypesRow climbs to the parent
 * reading type, and GetReadingPlanTypesRows gathers the plan-type rows linked under a shared
 * relation name.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadingTypeUOMRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadingTypeUOMRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns null for a null row or for one whose rowset is not ReadingTypeUOM, so test the
        /// result before use.
        /// </summary>
        public static ReadingTypeUOMRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadingTypeUOM") ? new ReadingTypeUOMRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadingTypeUOM"; } }


        public int ReadingTypeUOMKey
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

        public bool IsReadingTypeUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetReadingTypeUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameReadingTypeUOMKey
        {
            get
            {
                return "ReadingTypeUOMKey";
            }
        }

        /// <summary>
        /// Ordinal 1. GetReadingTypesRow does not read this property; it resolves the parent by
        /// relation name.
        /// </summary>
        public int ReadingTypeKey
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

        public bool IsReadingTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingTypeKey
        {
            get
            {
                return "ReadingTypeKey";
            }
        }

        /// <summary>
        /// Ordinal 2. The (bool) unbox requires a boxed Boolean, so check IsActiveFlagNull when the
        /// field may be empty.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        public int UOMMetricKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsUOMMetricKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetUOMMetricKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameUOMMetricKey
        {
            get
            {
                return "UOMMetricKey";
            }
        }

        /// <summary>
        /// Ordinals 4 to 7 run max, upper limit, lower limit, min. The (float) unbox works only on
        /// a boxed Single, so a column stored as double would throw InvalidCastException even for a
        /// value like 98.6.
        /// </summary>
        public float ReadingMaxValue
        {
            get
            {
                return (float)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                // The float is boxed as a Single on write. No ordering between the four bounds is
                // checked here, so a max of 10 and a min of 20 are stored as given.
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsReadingMaxValueNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetReadingMaxValueNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameReadingMaxValue
        {
            get
            {
                return "ReadingMaxValue";
            }
        }

        public float ReadingUpperLimit
        {
            get
            {
                return (float)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsReadingUpperLimitNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetReadingUpperLimitNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameReadingUpperLimit
        {
            get
            {
                return "ReadingUpperLimit";
            }
        }

        /// <summary>
        /// Ordinal 6. Like the other bounds, it has its own null state, so one limit can be null
        /// while the rest hold values.
        /// </summary>
        public float ReadingLowerLimit
        {
            get
            {
                return (float)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsReadingLowerLimitNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetReadingLowerLimitNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameReadingLowerLimit
        {
            get
            {
                return "ReadingLowerLimit";
            }
        }

        /// <summary>
        /// Ordinal 7, the last column. Setting ReadingMinValue = 2.5f writes field 7 and leaves
        /// ordinals 4 to 6 untouched.
        /// </summary>
        public float ReadingMinValue
        {
            get
            {
                return (float)_c1DataRow.GetFieldValueNotNull(7);
            }
            set
            {
                _c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsReadingMinValueNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetReadingMinValueNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameReadingMinValue
        {
            get
            {
                return "ReadingMinValue";
            }
        }

        public ReadingTypesRow GetReadingTypesRow()
        {
            // Returns null when no ReadingTypes parent is linked. The relation string matches the
            // one ReadingTypesRow.GetReadingTypeUOMRows passes to GetChildRows.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingTypes - ReadingTypeUOM");
            return parentRow == null ? null : new ReadingTypesRow(parentRow);
        }

        public ReadingPlanTypesRow[] GetReadingPlanTypesRows()
        {
            C1.Data.C1DataRow[] __childRows = _c1DataRow.GetChildRows("ReadingTypeUOM - ReadingPlanTypes");
            int __childRowCount = __childRows.Length;
            // The array is sized to the child array, so the result holds one wrapper per child in
            // the same order, and zero children give a zero-length result.
            var rows = new ReadingPlanTypesRow[__childRowCount];

            for (int __i = 0; __i < __childRowCount; __i++)
                rows[__i] = new ReadingPlanTypesRow(__childRows[__i]);

            return rows;
        }

        /// <summary>
        /// Holds the same text as the GetChildRows argument above and as ReadingPlanTypesRow's
        /// parent lookup. These are separate literals that must change together.
        /// </summary>
        public static string RelationNameReadingTypeUOM___ReadingPlanTypes
        {
            get
            {
                return "ReadingTypeUOM - ReadingPlanTypes";
            }
        }
    }
}
