using System;
using System.Data;
using C1.Data; 

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      UOMTypes
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class UOMTypesRow
    {
        // This class accesses UOMTypes rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (UOMTypesRow)
        internal UOMTypesRow(C1DataRow aRow)
		{
			_c1DataRow = aRow;
		}

        // method to create a UOMTypesRow object from a C1DataRow object
        public static UOMTypesRow Obj(C1DataRow aRow) { 
            // Only rows of the "UOMTypes" rowset are wrapped. Anything else gives null.
            if (aRow != null && aRow.CheckFullRowsetName("", UOMTypesRow.TableName))
                return new UOMTypesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "UOMTypes"; } }

        // ========  start of UOMTYPES field value properties ========== 
		
        public int UOMTypeKey {
			// This is the key that Exercises.UOMtypeKey refers to through the "UOMTypes -
			// Exercises" relation.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsUOMTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetUOMTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameUOMTypeKey { get { return "UOMTypeKey"; }}

		
        public string UOMTypeDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsUOMTypeDescNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetUOMTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameUOMTypeDesc { get { return "UOMTypeDesc"; }}

		
        public bool UOMTypeActiveFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsUOMTypeActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetUOMTypeActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameUOMTypeActiveFlag { get { return "UOMTypeActiveFlag"; }}

		
        public bool ExerciseFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsExerciseFlagNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetExerciseFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameExerciseFlag { get { return "ExerciseFlag"; }}

		// ======  End of UOMTYPES field value properties ========== 
		

        // relation GetChildRows methods

		
        public ExercisesRow[] GetExercisesRows() {
			// Must match the relation name used in ExercisesRow.GetUOMTypesRow. With no children
			// the result is an empty array.
			C1DataRow[] rows = _c1DataRow.GetChildRows("UOMTypes - Exercises"); 

			int k = rows.Length;
			ExercisesRow[] result = new ExercisesRow[k];
			for (int i=0; i<k; i++)
				result[i] = new ExercisesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameUOMTypes___Exercises { get { return "UOMTypes - Exercises"; } }
		


        

	}

          
}
