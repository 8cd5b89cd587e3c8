/*
 * Presents one row of the Facts rowset as typed members over a C1 data row. Obj wraps a row only
 * when its rowset name is Facts. Nine properties then read and write fields 0 to 8 by position,
 * each paired with an Is...Null test and a Set...Null call on the same index. GetFactType_InfoRow
 * climbs the "FactType_Info - Facts" relation to the parent, the reverse of
 * FactType_InfoRow.GetFactsRows. The wrapper stores nothing but the row reference, so every value
 * comes from the row at the moment it is read.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class FactsRow
    {
        /// <summary>
        /// Keeps the row as given. FactType_InfoRow.GetFactsRows builds instances through this
        /// constructor, while outside code uses Obj with its name check.
        /// </summary>
        internal FactsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static FactsRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'Facts'
            return dataRow != null && dataRow.CheckFullRowsetName("", "Facts") ? new FactsRow(dataRow) : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Returns the same C1 row the typed members use; writes through either path reach one
        /// object.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        //     =============================================================================
        // Class methods
        //     =============================================================================

        //     %%------------------------------------------------------------------------------

        public static string TableName
        {
            get { return "Facts"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.FactKey 
        //     =============================================================================
        public int FactKey
        {
            // Field 0 is unboxed to int, which fails for a null or non-int value; check
            // IsFactKeyNull first when the field may be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int into field 0; no uniqueness or range check happens in this class.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsFactKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetFactKeyNull()
        {
            // Stores null in field 0 through the row, which IsFactKeyNull then reports on.
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactKey
        {
            get { return "FactKey"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.FactDesc 
        //     =============================================================================
        public string FactDesc
        {
            // Index 1 is the description, read as a string.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            // Writes the given string to field 1 unchanged.
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsFactDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetFactDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactDesc
        {
            get { return "FactDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.FactActiveFlag 
        //     =============================================================================
        public bool FactActiveFlag
        {
            // Index 2 must hold a boxed bool for the cast to work; IsFactActiveFlagNull covers the
            // null case.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsFactActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        public void SetFactActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactActiveFlag
        {
            get { return "FactActiveFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.FactTypeKey 
        //     =============================================================================
        public int FactTypeKey
        {
            // FactTypeKey sits at index 3 here, while FactType_InfoRow reads its FactTypeKey at
            // index 0; positions belong to each rowset.
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            // Writes the int to field 3; this setter does no lookup of a matching FactType_Info
            // row.
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsFactTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        public void SetFactTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactTypeKey
        {
            // Same text as FactType_InfoRow.FieldNameFactTypeKey, though the column sits at a
            // different index in each rowset.
            get { return "FactTypeKey"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.DisplaySeq 
        //     =============================================================================
        public int DisplaySeq
        {
            // DisplaySeq is an int at index 4; this class stores and returns it without sorting by
            // it.
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            // Stores the given int in field 4 without any check.
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsDisplaySeqNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        public void SetDisplaySeqNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameDisplaySeq
        {
            get { return "DisplaySeq"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.FactUOMKey 
        //     =============================================================================
        public int FactUOMKey
        {
            // FactUOMKey is an int at index 5; nothing here looks up a related unit row from it.
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsFactUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        } //---------------------------------------------------------------------------------

        public void SetFactUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactUOMKey
        {
            get { return "FactUOMKey"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.DailyMaxValue 
        //     =============================================================================
        public float DailyMaxValue
        {
            // DailyMaxValue is unboxed to float, which needs the field to hold a boxed float
            // exactly. A boxed double such as 2.5 would make the cast throw.
            get { return (float)_c1DataRow.GetFieldValueNotNull(6); }
            // Boxes the float and writes it to field 6 without any range check.
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsDailyMaxValueNull()
        {
            // Tests index 6 for null; check this before the float getter when the field can be
            // empty.
            return _c1DataRow.IsFieldValueNull(6);
        } //---------------------------------------------------------------------------------

        public void SetDailyMaxValueNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameDailyMaxValue
        {
            // Column name text for the field read at index 6. The name and position are separate
            // and must be kept in step by hand.
            get { return "DailyMaxValue"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.SupplementFlag 
        //     =============================================================================
        public bool SupplementFlag
        {
            // SupplementFlag at index 7 and IngredientFlag at index 8 are separate bools with
            // separate null tests.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(7); }
            // Boxes the bool into field 7.
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsSupplementFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        } //---------------------------------------------------------------------------------

        public void SetSupplementFlagNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameSupplementFlag
        {
            get { return "SupplementFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Facts.IngredientFlag 
        //     =============================================================================
        public bool IngredientFlag
        {
            // Index 8 is the last column. Its bool cast fails on null, so use IsIngredientFlagNull
            // first.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); }
        }

        public bool IsIngredientFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        } //---------------------------------------------------------------------------------

        public void SetIngredientFlagNull()
        {
            // Nulls field 8 only; the eight other fields keep their values.
            _c1DataRow.SetFieldValueNull(8);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameIngredientFlag
        {
            get { return "IngredientFlag"; }
        }

        //     =============================================================================
        // Foreign Key dbo.Facts.FactType_Info_Facts 
        //     =============================================================================
        public FactType_InfoRow GetFactType_InfoRow()
        {
            // Looks up the parent through the named relation; the text must match
            // FactType_InfoRow's relation literal exactly.
            C1.Data.C1DataRow dataRow = _c1DataRow.GetParentRow(@"FactType_Info - Facts");
            // A missing parent gives null, so test the result before reading FactTypeDesc or other
            // members.
            return dataRow == null ? null : new FactType_InfoRow(dataRow);
        }
    }
}
