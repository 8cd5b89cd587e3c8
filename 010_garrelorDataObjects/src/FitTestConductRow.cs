/*
 * Maps a FitTestConduct row onto a typed object whose five columns, at positions 0 through 4, are
 * each read, written and nulled through the wrapped C1DataRow by index. Obj is the checked factory
 * for outside callers, and GetFitTestsRow climbs the "FitTests - FitTestConduct" relation to wrap
 * the parent FitTests row.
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
    public class FitTestConductRow
    {
        internal FitTestConductRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestConductRow
        Obj(C1.Data.C1DataRow row)
        {
            // Obj compares against the literal "FitTestConduct", the same text TableName returns;
            // the null result covers both a null argument and a mismatched rowset.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestConduct"))
                      )
                   ?null:
                     new FitTestConductRow(row)
                     );
        }

        /// <summary>
        /// Every member works through this single field. It is set once in the constructor and not
        /// reassigned, so a wrapper stays bound to one row for its whole life.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        public C1.Data.C1DataRow Row{
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "FitTestConduct";
            }
        }        

        public int FitTestConductKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestConductKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestConductKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestConductKey {
            get {
                return "FitTestConductKey";
            }
        }
        
        public int FitTestKey
        {
            get {
                // The unbox to int throws InvalidCastException if the column holds another numeric
                // type, such as a boxed short.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsFitTestKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetFitTestKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameFitTestKey {
            get {
                return "FitTestKey";
            }
        }
        
        public string FitTestConductDesc
        {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsFitTestConductDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetFitTestConductDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameFitTestConductDesc {
            get {
                return "FitTestConductDesc";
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
        
        public int SeqNbr
        {
            get {
                // SeqNbr is a plain int column at index 4; no ordering or uniqueness among sibling
                // rows is checked here, so duplicate numbers are stored as given.
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsSeqNbrNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSeqNbrNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameSeqNbr {
            get {
                return "SeqNbr";
            }
        }
        
        public FitTestsRow GetFitTestsRow()
        {
            // The parent is found by relation name, and this method does not read FitTestKey
            // itself; the string must match the schema's relation exactly.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTests - FitTestConduct");
            // Returns null when there is no parent; otherwise it builds a new FitTestsRow wrapper
            // on each call.
            return ((parentRow == null)?null: new FitTestsRow(parentRow));
        }
    }
}
