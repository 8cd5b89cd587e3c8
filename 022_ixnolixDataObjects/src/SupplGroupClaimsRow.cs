/*
 * Wraps one C1DataRow from the SupplGroupClaims rowset and exposes its five columns as typed
 * properties at fixed ordinals 0 to 4: three int keys, a string, and an int sequence number. Obj
 * is the checked way in. Each column then has a getter/setter pair, an IsXNull test, a SetXNull
 * writer and a FieldName literal. The class offers no navigation to related rows; Row exposes the
 * wrapped C1DataRow for anything beyond column access.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a SupplGroupClaims.
    ///</summary>
    public class SupplGroupClaimsRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupplGroupClaimsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static SupplGroupClaimsRow Obj(C1.Data.C1DataRow row)
        {
            // Null input, or a row whose rowset name is not SupplGroupClaims, returns null. For
            // example, a row taken from TestGroupSupplements fails the name check.
            return row == null || !row.CheckFullRowsetName("", "SupplGroupClaims") ? null : new SupplGroupClaimsRow(row);
        }

        /// <summary>
        /// Exposes the wrapped row itself. Edits made through it and edits made through the typed
        /// properties land in the same object.
        /// </summary>
        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "SupplGroupClaims"; }
	    }
	    
	    #region ColumnSupplGroupClaimKey
        
        /// <summary>
        /// This ordinal must equal the column's position in the rowset. Every accessor in this
        /// region passes it directly to C1DataRow.
        /// </summary>
        private const int ColumnIndexSupplGroupClaimKey = 0;
        
        public int SupplGroupClaimKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexSupplGroupClaimKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexSupplGroupClaimKey, value);
            }
        }
        
        public bool IsSupplGroupClaimKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSupplGroupClaimKey);
        }
        
        public void SetSupplGroupClaimKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSupplGroupClaimKey);
        }
        
        public static string FieldNameSupplGroupClaimKey
        {
            get 
            {
                return "SupplGroupClaimKey";
            }
        }
        
        #endregion
        
        #region ColumnSupplementGroupkey
        
        private const int ColumnIndexSupplementGroupkey = 1;
        
        /// <summary>
        /// The column literal uses a lowercase "key". Any lookup by field name must match the
        /// spelling SupplementGroupkey exactly, as FieldNameSupplementGroupkey returns it.
        /// </summary>
        public int SupplementGroupkey
        {
            get
            {
                // The unbox requires a boxed int. A value stored as short or long would throw
                // InvalidCastException instead of being converted, and there is no null handling
                // here, so check IsSupplementGroupkeyNull first when needed.
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexSupplementGroupkey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexSupplementGroupkey, value);
            }
        }
        
        public bool IsSupplementGroupkeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSupplementGroupkey);
        }
        
        public void SetSupplementGroupkeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSupplementGroupkey);
        }
        
        public static string FieldNameSupplementGroupkey
        {
            get 
            {
                return "SupplementGroupkey";
            }
        }
        
        #endregion
        
        #region ColumnClaimKey
        
        private const int ColumnIndexClaimKey = 2;
        
        public int ClaimKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexClaimKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexClaimKey, value);
            }
        }
        
        public bool IsClaimKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexClaimKey);
        }
        
        public void SetClaimKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexClaimKey);
        }
        
        public static string FieldNameClaimKey
        {
            get 
            {
                return "ClaimKey";
            }
        }
        
        #endregion
        
        #region ColumnNotes
        
        private const int ColumnIndexNotes = 3;
        
        public string Notes
        {
            get
            {
                // Unlike the int getters, the string cast succeeds on a null reference. Whether a
                // database null ever reaches this cast depends on GetFieldValueNotNull, so
                // IsNotesNull is the reliable test.
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexNotes);
            }
            set
            {
                // The value is passed through with no conversion or trimming. SetNotesNull is the
                // dedicated way to write a database null.
                _c1DataRow.SetFieldValue(ColumnIndexNotes, value);
            }
        }
        
        public bool IsNotesNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexNotes);
        }
        
        public void SetNotesNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexNotes);
        }
        
        public static string FieldNameNotes
        {
            get 
            {
                return "Notes";
            }
        }
        
        #endregion
        
        #region ColumnSeqNbr
        
        /// <summary>
        /// This is the last of the five ordinals. Inserting a column before it in the rowset would
        /// shift it.
        /// </summary>
        private const int ColumnIndexSeqNbr = 4;
        
        public int SeqNbr
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexSeqNbr);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexSeqNbr, value);
            }
        }
        
        public bool IsSeqNbrNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSeqNbr);
        }
        
        public void SetSeqNbrNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSeqNbr);
        }
        
        public static string FieldNameSeqNbr
        {
            get 
            {
                return "SeqNbr";
            }
        }
        
        #endregion
    }
}
