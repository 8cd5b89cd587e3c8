/*
 * Wraps one ReadingPlanTiming row, which sits in the middle of a chain. GetReadingPlanDaysRow
 * climbs to its parent, while GetReadingPlanTypesRows and GetReadPlan_Timing_InfoRows collect its
 * children. Column properties read and write ordinals 0 to 4 of the held C1DataRow, and each
 * column has a null test, a null setter and a name constant. The RelationName constants expose the
 * same strings the child lookups pass in, so callers can address those relations without retyping
 * them.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadingPlanTimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadingPlanTimingRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static ReadingPlanTimingRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or a row outside ReadingPlanTiming, so callers must test
            // the result.
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadingPlanTiming") ? new ReadingPlanTimingRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadingPlanTiming"; } }


        public int ReadingPlanTimingKey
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

        public bool IsReadingPlanTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetReadingPlanTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameReadingPlanTimingKey
        {
            get
            {
                return "ReadingPlanTimingKey";
            }
        }

        /// <summary>
        /// Ordinal 1. A null field has to be written with SetReadingPlanDayKeyNull, because the int
        /// setter cannot carry null.
        /// </summary>
        public int ReadingPlanDayKey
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

        public bool IsReadingPlanDayKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingPlanDayKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingPlanDayKey
        {
            get
            {
                return "ReadingPlanDayKey";
            }
        }

        public int ReadingTimingKey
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

        public bool IsReadingTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetReadingTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameReadingTimingKey
        {
            get
            {
                return "ReadingTimingKey";
            }
        }

        /// <summary>
        /// Ordinal 3. The (bool) unbox requires a boxed Boolean, so test IsActiveFlagNull first
        /// when the flag may be unset.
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

        /// <summary>
        /// Returns null when no ReadingPlanDays parent is linked. The parent is wrapped directly,
        /// skipping the rowset check in Obj.
        /// </summary>
        public ReadingPlanDaysRow GetReadingPlanDaysRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlanDays - ReadingPlanTiming");
            return parentRow == null ? null : new ReadingPlanDaysRow(parentRow);
        }

        public ReadingPlanTypesRow[] GetReadingPlanTypesRows()
        {
            // This relation string must stay identical to the one
            // ReadingPlanTypesRow.GetReadingPlanTimingRow passes to GetParentRow, since both sides
            // name the same link.
            C1.Data.C1DataRow[] __childRows = _c1DataRow.GetChildRows("ReadingPlanTiming - ReadingPlanTypes");
            int __childRowCount = __childRows.Length;
            // The result holds exactly one wrapper per child row, in the order GetChildRows
            // returns them. A zero-length child array gives a zero-length result.
            var rows = new ReadingPlanTypesRow[__childRowCount];

            for (int __i = 0; __i < __childRowCount; __i++)
                rows[__i] = new ReadingPlanTypesRow(__childRows[__i]);

            return rows;
        }

        /// <summary>
        /// Holds the same text as the argument in GetReadingPlanTypesRows. The two are separate
        /// literals, so a rename must change both.
        /// </summary>
        public static string RelationNameReadingPlanTiming___ReadingPlanTypes
        {
            get
            {
                return "ReadingPlanTiming - ReadingPlanTypes";
            }
        }

        public ReadPlan_Timing_InfoRow[] GetReadPlan_Timing_InfoRows()
        {
            // Each call builds fresh wrapper objects, so a kept array does not track children
            // added or removed later.
            C1.Data.C1DataRow[] __childRows = _c1DataRow.GetChildRows("ReadingPlanTiming - ReadPlan_Timing_Info");
            int __childRowCount = __childRows.Length;
            var rows = new ReadPlan_Timing_InfoRow[__childRowCount];

            for (int __i = 0; __i < __childRowCount; __i++)
                rows[__i] = new ReadPlan_Timing_InfoRow(__childRows[__i]);

            return rows;
        }

        public static string RelationNameReadingPlanTiming___ReadPlan_Timing_Info
        {
            get
            {
                return "ReadingPlanTiming - ReadPlan_Timing_Info";
            }
        }
    }
}
