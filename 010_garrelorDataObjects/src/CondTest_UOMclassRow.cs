/*
 * Wraps one C1DataRow of the CondTest_UOMclass table as a typed object. Obj checks a row and wraps
 * it. Each column then gets a typed property, a null test, a null setter and a name constant, all
 * addressing the wrapped row by column position.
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
    public class CondTest_UOMclassRow
    {
        internal CondTest_UOMclassRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static CondTest_UOMclassRow
        Obj(C1.Data.C1DataRow row)
        {
            // Returns null rather than a wrong view when the row is null or its full rowset name
            // differs from "CondTest_UOMclass", so callers test the result before use.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "CondTest_UOMclass"))
                      )
                   ?null:
                     new CondTest_UOMclassRow(row)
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
                return "CondTest_UOMclass";
            }
        }        

        public int UOMClassKey
        {
            get {
                // Column 0 is cast straight to int, an unbox, so a field holding any other boxed
                // type, such as a long, throws InvalidCastException.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMClassKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMClassKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        
        public string UOMClassDesc
        {
            get {
                // The string cast is a reference conversion, and index 1 must stay in step with
                // the table's column order.
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsUOMClassDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMClassDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMClassDesc {
            get {
                return "UOMClassDesc";
            }
        }
    }
}
