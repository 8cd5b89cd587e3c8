/*
 * Gives typed access to one ReadPlan_ReadingTiming row: an integer key at ordinal 0 and a
 * description at ordinal 1. Each is read and written through the held C1DataRow and has its own
 * null test and null setter. Unlike the other row wrappers here, it has no relation navigation.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadPlan_ReadingTimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadPlan_ReadingTimingRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static ReadPlan_ReadingTimingRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or for a row from any other rowset, leaving the check to
            // the caller.
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadPlan_ReadingTiming") ? new ReadPlan_ReadingTimingRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadPlan_ReadingTiming"; } }


        public int ReadingTimingKey
        {
            get
            {
                // The (int) unbox needs a boxed Int32, so check IsReadingTimingKeyNull before
                // reading a field that may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsReadingTimingKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetReadingTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameReadingTimingKey
        {
            get
            {
                return "ReadingTimingKey";
            }
        }

        public string ReadingTimingDesc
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

        public bool IsReadingTimingDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingTimingDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingTimingDesc
        {
            get
            {
                return "ReadingTimingDesc";
            }
        }
    }
}
