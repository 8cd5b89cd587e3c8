/*
 * Wraps a FitTestImages row so that its five columns, including a binary image at position 2, are
 * read and written as typed values by index through the held C1DataRow. Each column also has a
 * null test, a null setter and a name constant. GetFitTestsRow climbs "FitTests - FitTestImages"
 * to wrap the owning FitTests row.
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
    public class FitTestImagesRow
    {
        internal FitTestImagesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FitTestImagesRow
        Obj(C1.Data.C1DataRow row)
        {
            // Only rows whose full rowset name is "FitTestImages" are wrapped; a null row or a row
            // from another table gives null.
            return ((  (row == null)
                    || (!row.CheckFullRowsetName("", "FitTestImages"))
                      )
                   ?null:
                     new FitTestImagesRow(row)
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
                return "FitTestImages";
            }
        }        

        public int FitTestImageKey
        {
            get {
                // The image key is unboxed from column 0, so only a boxed Int32 reads without an
                // InvalidCastException.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsFitTestImageKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetFitTestImageKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameFitTestImageKey {
            get {
                return "FitTestImageKey";
            }
        }
        
        public int FitTestKey
        {
            get {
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
        
        public byte[] ObjectImage
        {
            get {
                // The byte[] cast is a reference cast, so the getter returns whatever array object
                // GetFieldValueNotNull yields, without copying it here.
                return (byte[])_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                // The array is passed on as is, with no size limit or format check on the image
                // bytes here.
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsObjectImageNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetObjectImageNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameObjectImage {
            get {
                return "ObjectImage";
            }
        }
        
        public string ObjectName
        {
            get {
                // ObjectName and ObjectDesc, at indexes 3 and 4, are cast to string by reference
                // conversion, so a non-string value throws InvalidCastException.
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsObjectNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetObjectNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameObjectName {
            get {
                return "ObjectName";
            }
        }
        
        public string ObjectDesc
        {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsObjectDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetObjectDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameObjectDesc {
            get {
                return "ObjectDesc";
            }
        }
        
        public FitTestsRow GetFitTestsRow()
        {
            // The literal must match the relation name defined for the schema, spaces included.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow
            ("FitTests - FitTestImages");
            // No parent gives null; a found parent is wrapped afresh on each call, so the results
            // of two calls are distinct objects.
            return ((parentRow == null)?null: new FitTestsRow(parentRow));
        }
    }
}
