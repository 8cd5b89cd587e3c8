/*
 * Wraps one ReadingPlanTypes row, which links to two parents. GetReadingPlanTimingRow and
 * GetReadingTypeUOMRow each climb a named relation, while GetReadingEventTakenRows gathers its
 * children. Ordinals 0 to 4 hold the columns, which are read and written through the held
 * C1DataRow, with a null test, a null setter and a name constant for each column.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadingPlanTypesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadingPlanTypesRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static ReadingPlanTypesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or a row from another rowset. The constructor is
            // internal, so other assemblies get wrappers only through this method or the
            // navigation methods.
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadingPlanTypes") ? new ReadingPlanTypesRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadingPlanTypes"; } }


        /// <summary>
        /// Ordinal 0. The (int) unbox requires a boxed Int32.
        /// </summary>
        public int ReadingPlanTypeKey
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

        public bool IsReadingPlanTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetReadingPlanTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameReadingPlanTypeKey
        {
            get
            {
                return "ReadingPlanTypeKey";
            }
        }

        /// <summary>
        /// Ordinal 1. The parent lookup in GetReadingPlanTimingRow does not read this property; it
        /// resolves the relation by name inside C1DataRow.
        /// </summary>
        public int ReadingPlanTimingKey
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

        public bool IsReadingPlanTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingPlanTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingPlanTimingKey
        {
            get
            {
                return "ReadingPlanTimingKey";
            }
        }

        public int ReadingTypeUOMKey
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

        public bool IsReadingTypeUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetReadingTypeUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameReadingTypeUOMKey
        {
            get
            {
                return "ReadingTypeUOMKey";
            }
        }

        /// <summary>
        /// Ordinal 3. The (bool) unbox succeeds only for a boxed Boolean, so call IsActiveFlagNull
        /// first if the field may be empty.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return (bool)_c1DataRow.GetFieldValueNotNull(3);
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
        /// Ordinal 4. The (string) cast throws InvalidCastException for any stored object that is
        /// not a string.
        /// </summary>
        public string Notes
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

        public ReadingPlanTimingRow GetReadingPlanTimingRow()
        {
            // Uses the same relation string that ReadingPlanTimingRow.GetReadingPlanTypesRows
            // passes to GetChildRows, and returns null when no parent is linked.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlanTiming - ReadingPlanTypes");
            return parentRow == null ? null : new ReadingPlanTimingRow(parentRow);
        }

        public ReadingEventTakenRow[] GetReadingEventTakenRows()
        {
            C1.Data.C1DataRow[] __childRows = _c1DataRow.GetChildRows("ReadingPlanTypes - ReadingEventTaken");
            int __childRowCount = __childRows.Length;
            // Creates one new wrapper per child row, in the order returned, so zero children give
            // a zero-length array.
            var rows = new ReadingEventTakenRow[__childRowCount];

            for (int __i = 0; __i < __childRowCount; __i++)
                rows[__i] = new ReadingEventTakenRow(__childRows[__i]);

            return rows;
        }

        public static string RelationNameReadingPlanTypes___ReadingEventTaken
        {
            get
            {
                return "ReadingPlanTypes - ReadingEventTaken";
            }
        }

        public ReadingTypeUOMRow GetReadingTypeUOMRow()
        {
            // The relation string must match ReadingTypeUOMRow.GetReadingPlanTypesRows exactly.
            // Returns null when no ReadingTypeUOM parent exists, and the wrapper skips Obj's
            // rowset check.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingTypeUOM - ReadingPlanTypes");
            return parentRow == null ? null : new ReadingTypeUOMRow(parentRow);
        }
    }
}
