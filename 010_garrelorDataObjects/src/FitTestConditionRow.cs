/*
 * Wraps a FitTestCondition row, the child side of the FitTestAge relation, as a typed object with
 * seven columns addressed by position 0 through 6. Each column has a typed property, a null test
 * and a null setter on the same index, plus a constant holding its stored name. Two lookups climb
 * to parent rows. GetConditionsRow follows "Conditions - FitTestCondition", and GetFitTestAgeRow
 * follows "FitTestAge - FitTestCondition", the same relation FitTestAgeRow walks downward.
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
    public class FitTestConditionRow
    {
        internal FitTestConditionRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestConditionRow
        Obj(C1.Data.C1DataRow row)
        {
            // Only a non-null row from the "FitTestCondition" rowset is wrapped; every other input
            // yields null.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestCondition"))
                      )
                   ?null:
                     new FitTestConditionRow(row)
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
                return "FitTestCondition";
            }
        }        

        public int FitTestConditionKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestConditionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestConditionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestConditionKey {
            get {
                return "FitTestConditionKey";
            }
        }
        
        public bool ActiveFlag
        {
            get {
                // ActiveFlag is column 1 here, whereas FitTestAgeRow keeps its ActiveFlag at
                // column 3; the index belongs to each table's own layout.
                return (bool)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        public int ConditionKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsConditionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetConditionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameConditionKey {
            get {
                return "ConditionKey";
            }
        }
        
        public string Notes
        {
            get {
                // Notes is cast to string by reference conversion, so a non-string value throws
                // InvalidCastException.
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsNotesNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetNotesNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        public float MinRangeValue
        {
            get {
                // The unbox to float needs a boxed Single exactly; a value stored as a double,
                // such as 2.5d, throws InvalidCastException even though it would fit.
                return (float)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsMinRangeValueNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetMinRangeValueNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameMinRangeValue {
            get {
                return "MinRangeValue";
            }
        }
        
        public float MaxRangeValue
        {
            get {
                // No ordering between MinRangeValue and MaxRangeValue is enforced here, and each
                // setter writes only its own column, so a minimum of 10 with a maximum of 5 is
                // accepted as given.
                return (float)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsMaxRangeValueNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetMaxRangeValueNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameMaxRangeValue {
            get {
                return "MaxRangeValue";
            }
        }
        
        public int FitTestAgeKey
        {
            get {
                // Setting FitTestAgeKey writes only index 6 of this row; a wrapper returned
                // earlier by GetFitTestAgeRow keeps the reference it was built with.
                return (int)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsFitTestAgeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetFitTestAgeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameFitTestAgeKey {
            get {
                return "FitTestAgeKey";
            }
        }
        
        public ConditionsRow GetConditionsRow()
        {
            // This relation name is a literal with no matching RelationName constant in this
            // class.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("Conditions - FitTestCondition");
            // Null when no parent row is found; otherwise the parent is wrapped directly with new,
            // without an Obj rowset check.
            return ((parentRow == null)?null: new ConditionsRow(parentRow));
        }
        
        public FitTestAgeRow GetFitTestAgeRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTestAge - FitTestCondition");
            // This is the same relation string FitTestAgeRow uses for its child list, walked
            // upward here, so both sides must change together if the relation is renamed.
            return ((parentRow == null)?null: new FitTestAgeRow(parentRow));
        }
    }
}
