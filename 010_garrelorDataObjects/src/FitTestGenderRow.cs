/*
 * Represents a FitTestGender row as a typed object that sits between two relations.
 * GetFitTestUOMmetricsRow climbs "FitTestUOMmetrics - FitTestGender" to its parent, and
 * GetFitTestAgeRows descends "FitTestGender - FitTestAge" to wrap each child age row. Its four
 * columns at positions 0 through 3 are accessed by index through the wrapped C1DataRow, each with
 * a null test, a null setter and a name constant.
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
    public class FitTestGenderRow
    {
        internal FitTestGenderRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestGenderRow
        Obj(C1.Data.C1DataRow row)
        {
            // Null comes back for a null row and for any row whose rowset is not "FitTestGender".
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestGender"))
                      )
                   ?null:
                     new FitTestGenderRow(row)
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
                return "FitTestGender";
            }
        }        

        public int FitTestGenderKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestGenderKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestGenderKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestGenderKey {
            get {
                return "FitTestGenderKey";
            }
        }
        
        public int FitTestUOMMeticKey
        {
            get {
                // The property and its constant keep the column's exact spelling,
                // FitTestUOMMeticKey, so any name-based lookup must use that same text.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsFitTestUOMMeticKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetFitTestUOMMeticKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameFitTestUOMMeticKey {
            get {
                return "FitTestUOMMeticKey";
            }
        }
        
        public int SexKey
        {
            get {
                // SexKey is unboxed to int from index 2, so a boxed value of any other type throws
                // InvalidCastException.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSexKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetSexKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSexKey {
            get {
                return "SexKey";
            }
        }
        
        public bool ActiveFlag
        {
            get {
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
        
        public FitTestAgeRow[] GetFitTestAgeRows()
        {
            // This literal names the same relation that FitTestAgeRow.GetFitTestGenderRow walks
            // upward, so the two must change together.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows
            ("FitTestGender - FitTestAge");
            int rowsLength = rows.Length;
            FitTestAgeRow[] typedRows = 
            new FitTestAgeRow  [(rowsLength)] ;
            int i;
            // Copies child rows one for one into typed wrappers in GetChildRows order; zero
            // children give an empty array.
            for(i = 0; (i < rowsLength); i = (i + 1))
            {
                typedRows[i] = (new FitTestAgeRow(rows[i]));
            }
            return typedRows;
        }
        
        /// <summary>
        /// The member name spells the relation's " - " as three underscores, since spaces and
        /// hyphens cannot appear in identifiers.
        /// </summary>
        public static string RelationNameFitTestGender___FitTestAge {
            get {
                return "FitTestGender - FitTestAge";
            }
        }
        
        public FitTestUOMmetricsRow GetFitTestUOMmetricsRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTestUOMmetrics - FitTestGender");
            // Null for a missing parent; otherwise a new wrapper is built on each call, without
            // Obj's rowset check.
            return ((parentRow == null)?null: new FitTestUOMmetricsRow(parentRow));
        }
    }
}
