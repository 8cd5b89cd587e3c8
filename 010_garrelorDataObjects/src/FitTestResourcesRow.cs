/*
 * Binds a FitTestResources row to a typed object with six columns at positions 0 through 5, mixing
 * integer keys, a Boolean flag, text notes and a float quantity. Every property, null test and
 * null setter goes through the wrapped C1DataRow by column index. The FieldName constants carry
 * the stored column names for name-based code. GetFitTestsRow climbs the "FitTests -
 * FitTestResources" relation to wrap the owning FitTests row.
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
    public class FitTestResourcesRow
    {
        internal FitTestResourcesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestResourcesRow
        Obj(C1.Data.C1DataRow row)
        {
            // Null is returned for a null argument and for a row whose rowset is not
            // "FitTestResources"; any other row is wrapped without further checks.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestResources"))
                      )
                   ?null:
                     new FitTestResourcesRow(row)
                     );
        }

        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Row gives back the exact C1DataRow reference passed to the constructor, for callers that
        /// need the untyped row.
        /// </summary>
        public C1.Data.C1DataRow Row{
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "FitTestResources";
            }
        }        

        public int FitTestResourceKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestResourceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestResourceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestResourceKey {
            get {
                return "FitTestResourceKey";
            }
        }
        
        public int FitTestKey
        {
            get {
                // FitTestKey and ResourceKey are separate int columns at indexes 1 and 2, each
                // unboxed directly, so either throws InvalidCastException on a non-Int32 value.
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
        
        public int ResourceKey
        {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsResourceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetResourceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameResourceKey {
            get {
                return "ResourceKey";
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
        
        public string Notes
        {
            get {
                // Notes is at index 4 here but at index 3 in FitTestConditionRow; the index
                // follows each table's own column order.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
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
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        public float Quantity
        {
            get {
                // Quantity unboxes to float, so a boxed double such as 1.5d or a boxed int such as
                // 2 throws InvalidCastException; only a boxed Single reads.
                return (float)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                // No sign or range check is applied, so a negative quantity such as -3 is passed
                // through as given.
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsQuantityNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetQuantityNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameQuantity {
            get {
                return "Quantity";
            }
        }
        
        public FitTestsRow GetFitTestsRow()
        {
            // The parent is looked up by relation name; this method does not read FitTestKey
            // itself.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTests - FitTestResources");
            // A missing parent yields null; otherwise a new FitTestsRow is built on each call,
            // bypassing Obj's rowset check.
            return ((parentRow == null)?null: new FitTestsRow(parentRow));
        }
    }
}
