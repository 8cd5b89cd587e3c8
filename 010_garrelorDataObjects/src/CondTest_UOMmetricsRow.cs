/*
 * Gives typed access to a CondTest_UOMmetrics row through the same wrapper pattern: Obj validates
 * and wraps a C1DataRow, and five columns at positions 0 through 4 each get a typed property, a
 * null test, a null setter and a field-name constant. The property and the Is/Set null methods for
 * a column all address the same index, so reordering the table's columns means changing every
 * index in this file. This class defines no parent or child navigation methods.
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
    public class CondTest_UOMmetricsRow
    {
        internal CondTest_UOMmetricsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static CondTest_UOMmetricsRow
        Obj(C1.Data.C1DataRow row)
        {
            // Returns null for a null row and for a row whose full rowset name is not
            // "CondTest_UOMmetrics", so a row from another table is not wrapped here.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "CondTest_UOMmetrics"))
                      )
                   ?null:
                     new CondTest_UOMmetricsRow(row)
                     );
        }

        private C1.Data.C1DataRow _c1DataRow;
        public C1.Data.C1DataRow Row{
            get {
                // Returns the stored reference itself, so changes made through Row and through the
                // typed properties land on the same row object.
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "CondTest_UOMmetrics";
            }
        }        

        public int UOMmetricKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMmetricKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMmetricKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMmetricKey {
            get {
                return "UOMmetricKey";
            }
        }
        
        public string UOMDesc
        {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        public int UOMClassKey
        {
            get {
                // UOMClassKey sits at index 2 here but at index 0 in CondTest_UOMclassRow; the
                // index follows each table's own column order, not the field name.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsUOMClassKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetUOMClassKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        
        public string UOMClassDesc
        {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsUOMClassDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetUOMClassDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameUOMClassDesc {
            get {
                return "UOMClassDesc";
            }
        }
        
        public string UOM_Metric
        {
            get {
                // Index 4 is taken as string by a reference cast, so a non-string value throws
                // InvalidCastException.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsUOM_MetricNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetUOM_MetricNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameUOM_Metric {
            get {
                // The stored column name contains a space, unlike the property UOM_Metric, so any
                // lookup by name must use this constant and not the property name.
                return "UOM Metric";
            }
        }
    }
}
