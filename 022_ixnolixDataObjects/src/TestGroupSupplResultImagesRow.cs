/*
 * Wraps one C1DataRow from the TestGroupSupplResultImages rowset and exposes its five columns as
 * typed properties at fixed ordinals: two int keys, a byte-array image and two strings. Obj checks
 * the rowset name before wrapping. Each column has an unboxing or casting getter, a pass-through
 * setter, a null test and a null writer. GetTestGroupSupplResultsRow climbs to the owning
 * TestGroupSupplResults row through a named relation, and that class's
 * GetTestGroupSupplResultImagesRows walks back down the same relation.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a TestGroupSupplResultImages.
    ///</summary>
    public class TestGroupSupplResultImagesRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal TestGroupSupplResultImagesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static TestGroupSupplResultImagesRow Obj(C1.Data.C1DataRow row)
        {
            // Returns null for a null row or for any rowset name other than
            // TestGroupSupplResultImages. Otherwise it wraps the row without copying any field
            // values.
            return row == null || !row.CheckFullRowsetName("", "TestGroupSupplResultImages") ? null : new TestGroupSupplResultImagesRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "TestGroupSupplResultImages"; }
	    }
	    
	    #region ColumnTestGroupSupplResultImageKey
        
        /// <summary>
        /// Ordinal 0 is the image key. The five constants 0 to 4 must stay in step with the
        /// rowset's column order.
        /// </summary>
        private const int ColumnIndexTestGroupSupplResultImageKey = 0;
        
        public int TestGroupSupplResultImageKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupSupplResultImageKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupSupplResultImageKey, value);
            }
        }
        
        public bool IsTestGroupSupplResultImageKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupSupplResultImageKey);
        }
        
        public void SetTestGroupSupplResultImageKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupSupplResultImageKey);
        }
        
        public static string FieldNameTestGroupSupplResultImageKey
        {
            get 
            {
                return "TestGroupSupplResultImageKey";
            }
        }
        
        #endregion
        
        #region ColumnTestGroupSupplResultKey
        
        /// <summary>
        /// This column is at ordinal 1 here, while the column of the same name is at ordinal 0 in
        /// TestGroupSupplResultsRow. Each class's constant must follow its own rowset.
        /// </summary>
        private const int ColumnIndexTestGroupSupplResultKey = 1;
        
        public int TestGroupSupplResultKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupSupplResultKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupSupplResultKey, value);
            }
        }
        
        public bool IsTestGroupSupplResultKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupSupplResultKey);
        }
        
        public void SetTestGroupSupplResultKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupSupplResultKey);
        }
        
        public static string FieldNameTestGroupSupplResultKey
        {
            get 
            {
                return "TestGroupSupplResultKey";
            }
        }
        
        #endregion
        
        #region ColumnSupplResultImage
        
        private const int ColumnIndexSupplResultImage = 2;
        
        public byte[] SupplResultImage
        {
            get
            {
                // A reference cast, so any stored object that is not a byte[] throws
                // InvalidCastException. If the column may hold a database null, check
                // IsSupplResultImageNull first.
                return (byte[]) _c1DataRow.GetFieldValueNotNull(ColumnIndexSupplResultImage);
            }
            set
            {
                // The array is handed to SetFieldValue as given, with no length check or
                // conversion. To store a database null, use SetSupplResultImageNull.
                _c1DataRow.SetFieldValue(ColumnIndexSupplResultImage, value);
            }
        }
        
        public bool IsSupplResultImageNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSupplResultImage);
        }
        
        public void SetSupplResultImageNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSupplResultImage);
        }
        
        public static string FieldNameSupplResultImage
        {
            get 
            {
                return "SupplResultImage";
            }
        }
        
        #endregion
        
        #region ColumnImageName
        
        private const int ColumnIndexImageName = 3;
        
        public string ImageName
        {
            get
            {
                // The string cast accepts any string object, including an empty one. Use
                // IsImageNameNull to tell a database null apart.
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexImageName);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexImageName, value);
            }
        }
        
        public bool IsImageNameNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexImageName);
        }
        
        public void SetImageNameNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexImageName);
        }
        
        public static string FieldNameImageName
        {
            get 
            {
                return "ImageName";
            }
        }
        
        #endregion
        
        #region ColumnImageNotes
        
        private const int ColumnIndexImageNotes = 4;
        
        public string ImageNotes
        {
            get
            {
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexImageNotes);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexImageNotes, value);
            }
        }
        
        public bool IsImageNotesNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexImageNotes);
        }
        
        public void SetImageNotesNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexImageNotes);
        }
        
        public static string FieldNameImageNotes
        {
            get 
            {
                return "ImageNotes";
            }
        }
        
        #endregion
        /// <summary>
        /// Follows the "TestGroupSupplResults - TestGroupSupplResultImages" relation upward. It
        /// returns null when there is no parent row, and otherwise a fresh TestGroupSupplResultsRow
        /// built with the internal constructor.
        /// </summary>
        public TestGroupSupplResultsRow GetTestGroupSupplResultsRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("TestGroupSupplResults - TestGroupSupplResultImages");
            return row == null ? null : new TestGroupSupplResultsRow(row);
        }
    }
}
