/*
 * Presents a FitTestAge row as a typed object and links it into the relation graph. Five columns
 * are read and written by position through the wrapped C1DataRow. GetFitTestConditionRows walks
 * down the "FitTestAge - FitTestCondition" relation and wraps each child row, and
 * GetFitTestGenderRow walks up "FitTestGender - FitTestAge" to the owning gender row. Relation
 * names are passed as literal strings, so they must equal the names defined for the data schema,
 * including the spaces around the hyphen.
 */
using System;
using System.Data.SqlTypes;
using C1.Data;


using u8 = System.Byte;
using u16 = System.UInt16;
using u32 = System.UInt32;
using u64 = System.UInt64;
using i8 = System.SByte;
using i16 = System.Int16;
using i32 = System.Int32;
using i64 = System.Int64;

namespace garrelor.DataObjects
{
    public class FitTestAgeRow
    {
        internal FitTestAgeRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestAgeRow
        Obj(C1.Data.C1DataRow row)
        {
            // Obj is the checked way in: it answers a null row or a row from another rowset with
            // null, whereas the internal constructor wraps whatever it is given.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestAge"))
                      )
                   ?null:
                     new FitTestAgeRow(row)
                     );
        }

        private C1.Data.C1DataRow _c1DataRow;
        public C1.Data.C1DataRow Row{
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "FitTestAge";
            }
        }        

        public int FitTestAgeKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestAgeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestAgeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestAgeKey {
            get {
                return "FitTestAgeKey";
            }
        }
        
        public int FitTestGenderKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsFitTestGenderKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetFitTestGenderKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameFitTestGenderKey {
            get {
                return "FitTestGenderKey";
            }
        }
        
        public int AgeRangeKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsAgeRangeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetAgeRangeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAgeRangeKey {
            get {
                return "AgeRangeKey";
            }
        }
        
        public bool ActiveFlag
        {
            get {
                // ActiveFlag unboxes to bool, so the stored value must be a boxed Boolean; a boxed
                // int such as 1 throws InvalidCastException rather than reading as true.
                return (bool)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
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
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        public int AgeRangeToKey
        {
            get {
                // AgeRangeToKey at index 4 is a separate column from AgeRangeKey at index 2; each
                // is read and written on its own, with no check relating the two.
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsAgeRangeToKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetAgeRangeToKeyNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameAgeRangeToKey {
            get {
                return "AgeRangeToKey";
            }
        }
        
        public FitTestConditionRow[] GetFitTestConditionRows()
        {
            // The relation name is passed as a literal equal to
            // RelationNameFitTestAge___FitTestCondition below, so renaming the relation means
            // changing both strings.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows
            ("FitTestAge - FitTestCondition");
            int rowsLength = rows.Length;
            // The typed array has exactly the child count; with no children the loop does not run
            // and an empty array, not null, is returned.
            FitTestConditionRow[] typedRows = 
            new FitTestConditionRow  [(rowsLength)] ;
            int i;
            for(i = 0; (i < rowsLength); i = (i + 1))
            {
                // Children are wrapped with the internal constructor, skipping Obj's rowset check,
                // and index i keeps the order GetChildRows returned: for three children,
                // typedRows[0] to typedRows[2] wrap rows[0] to rows[2].
                typedRows[i] = (new FitTestConditionRow(rows[i]));
            }
            return typedRows;
        }
        
        public static string RelationNameFitTestAge___FitTestCondition {
            get {
                return "FitTestAge - FitTestCondition";
            }
        }
        
        public FitTestGenderRow GetFitTestGenderRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTestGender - FitTestAge");
            // A null parent gives null; otherwise a fresh FitTestGenderRow is built on every call,
            // so two calls return different wrapper objects over the same row.
            return ((parentRow == null)?null: new FitTestGenderRow(parentRow));
        }
    }
}
