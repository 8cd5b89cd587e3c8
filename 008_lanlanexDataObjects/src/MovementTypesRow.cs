using System;
using System.Data;
using C1.Data; 

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      MovementTypes
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class MovementTypesRow
    {
        // This class accesses MovementTypes rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (MovementTypesRow)
        internal MovementTypesRow(C1DataRow aRow)
		{
			_c1DataRow = aRow;
		}

        // method to create a MovementTypesRow object from a C1DataRow object
        public static MovementTypesRow Obj(C1DataRow aRow) { 
            // Only rows of the "MovementTypes" rowset are wrapped. Anything else gives null.
            if (aRow != null && aRow.CheckFullRowsetName("", MovementTypesRow.TableName))
                return new MovementTypesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "MovementTypes"; } }

        // ========  start of MOVEMENTTYPES field value properties ========== 
		
        public int MovementTypeKey {
			// Ordinal 0 is the key that Exercises.MovementTypeKey refers to through the
			// "MovementTypes - Exercises" relation.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsMovementTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetMovementTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameMovementTypeKey { get { return "MovementTypeKey"; }}

		
        public bool ActiveFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; }}

		
        public string MovementTypeDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsMovementTypeDescNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetMovementTypeDescNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameMovementTypeDesc { get { return "MovementTypeDesc"; }}

		// ======  End of MOVEMENTTYPES field value properties ========== 
		

        // relation GetChildRows methods

		
        public ExercisesRow[] GetExercisesRows() {
			// This must use the same relation name that ExercisesRow.GetMovementTypesRow uses from
			// the child side. If no exercises are linked, the result is an empty array.
			C1DataRow[] rows = _c1DataRow.GetChildRows("MovementTypes - Exercises"); 

			int k = rows.Length;
			ExercisesRow[] result = new ExercisesRow[k];
			for (int i=0; i<k; i++)
				result[i] = new ExercisesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameMovementTypes___Exercises { get { return "MovementTypes - Exercises"; } }
		


        

	}

          
}
