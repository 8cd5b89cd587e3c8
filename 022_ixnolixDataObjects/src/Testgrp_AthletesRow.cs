/*
 * Wraps one C1DataRow from the Testgrp_Athletes rowset and exposes two columns as typed
 * properties: an int key at ordinal 0 and a string name at ordinal 1. Obj checks the rowset name
 * before wrapping. Each column has a getter, a setter, a null test, a null writer and a name
 * literal. The class declares no relation navigation; Row exposes the wrapped C1DataRow for
 * anything else.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a Testgrp_Athletes.
    ///</summary>
    public class Testgrp_AthletesRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Testgrp_AthletesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static Testgrp_AthletesRow Obj(C1.Data.C1DataRow row)
        {
            // Returns null when row is null or its rowset name is not Testgrp_Athletes. Otherwise
            // it returns a wrapper around the same row.
            return row == null || !row.CheckFullRowsetName("", "Testgrp_Athletes") ? null : new Testgrp_AthletesRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "Testgrp_Athletes"; }
	    }
	    
	    #region ColumnAthleteKey
        
        private const int ColumnIndexAthleteKey = 0;
        
        public int AthleteKey
        {
            get
            {
                // The unbox requires a boxed int, and there is no null handling here. Call
                // IsAthleteKeyNull first if the key may be null.
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexAthleteKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexAthleteKey, value);
            }
        }
        
        public bool IsAthleteKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexAthleteKey);
        }
        
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexAthleteKey);
        }
        
        public static string FieldNameAthleteKey
        {
            get 
            {
                return "AthleteKey";
            }
        }
        
        #endregion
        
        #region ColumnAthleteName
        
        private const int ColumnIndexAthleteName = 1;
        
        public string AthleteName
        {
            get
            {
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexAthleteName);
            }
            set
            {
                // The name is stored as given, with no trimming or conversion. SetAthleteNameNull
                // is the dedicated way to write a database null.
                _c1DataRow.SetFieldValue(ColumnIndexAthleteName, value);
            }
        }
        
        public bool IsAthleteNameNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexAthleteName);
        }
        
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexAthleteName);
        }
        
        public static string FieldNameAthleteName
        {
            get 
            {
                return "AthleteName";
            }
        }
        
        #endregion
    }
}
