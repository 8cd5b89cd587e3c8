using System;
using System.Data;
using C1.Data; 

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      UOMClasses
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class UOMClassesRow
    {
        // This class accesses UOMClasses rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (UOMClassesRow)
        internal UOMClassesRow(C1DataRow aRow)
		{
			_c1DataRow = aRow;
		}

        // method to create a UOMClassesRow object from a C1DataRow object
        public static UOMClassesRow Obj(C1DataRow aRow) { 
            // Only rows of the "UOMClasses" rowset are wrapped. Anything else gives null.
            if (aRow != null && aRow.CheckFullRowsetName("", UOMClassesRow.TableName))
                return new UOMClassesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "UOMClasses"; } }

        // ========  start of UOMCLASSES field value properties ========== 
		
        public int UOMClassKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetUOMClassKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameUOMClassKey { get { return "UOMClassKey"; }}

		
        public string UOMClassDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsUOMClassDescNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetUOMClassDescNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameUOMClassDesc { get { return "UOMClassDesc"; }}

		
        public bool UOMClassActiveFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsUOMClassActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetUOMClassActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameUOMClassActiveFlag { get { return "UOMClassActiveFlag"; }}

		
        /// <summary>
        /// MetricFlag, USFlag and NotApplicflag are three separate bool columns. Nothing here stops
        /// more than one from being set at once.
        /// </summary>
        public bool MetricFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsMetricFlagNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetMetricFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameMetricFlag { get { return "MetricFlag"; }}

		
        public bool USFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

        public bool IsUSFlagNull() { return _c1DataRow.IsFieldValueNull(4);}

        public void SetUSFlagNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameUSFlag { get { return "USFlag"; }}

		
        /// <summary>
        /// Keep the name's casing, "NotApplicflag", exactly as it is. FieldNameNotApplicflag
        /// returns the column name used by the data layer.
        /// </summary>
        public bool NotApplicflag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

        public bool IsNotApplicflagNull() { return _c1DataRow.IsFieldValueNull(5);}

        public void SetNotApplicflagNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameNotApplicflag { get { return "NotApplicflag"; }}

		// ======  End of UOMCLASSES field value properties ========== 
		

        // relation GetChildRows methods

		
        public AthletesRow[] GetAthletesRows() {
			// The child rows are athletes linked to this class. With no links the result is an
			// empty array.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOMClasses - Athletes"); 

			int k = rows.Length;
			AthletesRow[] result = new AthletesRow[k];
			for (int i=0; i<k; i++)
				result[i] = new AthletesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameUOMClasses___Athletes { get { return "UOMClasses - Athletes"; } }
		


        

	}

          
}
