/*
 * Wraps one row of the Exercises rowset in a C1DataRow and reads and writes its nine columns by
 * fixed position, with a null test, a null setter and a column-name property for each. Code
 * outside the assembly gets a wrapper only through Obj, which checks the rowset name first. Three
 * methods follow relations down to child rows and wrap each one, and two follow relations up to a
 * single parent row. The ds_exercises import brings in ExerciseMusclesRow, which lives in that
 * namespace. The MovementTypesRow and UOMTypesRow classes use the same relation strings in the
 * opposite direction.
 */
using System;
using System.Data;
using C1.Data; 
using lanlanex.DataObjects.ds_exercises;

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      Exercises
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class ExercisesRow
    {
        // This class accesses Exercises rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (ExercisesRow)
        internal ExercisesRow(C1DataRow aRow)
		{
			// The row is stored without any table check, so a row from another rowset would have
			// its own columns read under these property names; Obj is the checked way in.
			_c1DataRow = aRow;
		}

        // method to create a ExercisesRow object from a C1DataRow object
        public static ExercisesRow Obj(C1DataRow aRow) { 
            // A null row and a row from another rowset both give null, so callers need only one
            // null test for either case.
            if (aRow != null && aRow.CheckFullRowsetName("", ExercisesRow.TableName))
                return new ExercisesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "Exercises"; } }

        // ========  start of EXERCISES field value properties ========== 
		
        public int ExerciseKey {
			// Columns are read by index, not by name, so indexes 0 to 8 must follow the rowset's
			// column order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes straight into the wrapped row, so any other wrapper holding the same
			// C1DataRow sees the new value.
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        /// <summary>
        /// Lets a caller test for a null column before reading the typed property.
        /// </summary>
        public bool IsExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetExerciseKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameExerciseKey { get { return "ExerciseKey"; }}

		
        public string ExerciseDesc {
			// The cast fails with InvalidCastException unless the stored value is a string.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsExerciseDescNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetExerciseDescNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameExerciseDesc { get { return "ExerciseDesc"; }}

		
        public bool ExerciseActiveFlag {
			// Unboxing to bool needs a stored boolean; a stored number such as 1 makes the cast
			// throw InvalidCastException.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsExerciseActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetExerciseActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameExerciseActiveFlag { get { return "ExerciseActiveFlag"; }}

		
        public bool MaxReadingFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsMaxReadingFlagNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetMaxReadingFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameMaxReadingFlag { get { return "MaxReadingFlag"; }}

		
        public int MuscleGroupKey {
			// The (int) unbox needs an exact boxed Int32; a boxed long or short throws
			// InvalidCastException even when the value fits.
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

        public bool IsMuscleGroupKeyNull() { return _c1DataRow.IsFieldValueNull(4);}

        public void SetMuscleGroupKeyNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameMuscleGroupKey { get { return "MuscleGroupKey"; }}

		
        public int UOMtypeKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

        public bool IsUOMtypeKeyNull() { return _c1DataRow.IsFieldValueNull(5);}

        public void SetUOMtypeKeyNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameUOMtypeKey { get { return "UOMtypeKey"; }}

		
        public bool UnilateralFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

        public bool IsUnilateralFlagNull() { return _c1DataRow.IsFieldValueNull(6);}

        public void SetUnilateralFlagNull() { _c1DataRow.SetFieldValueNull(6); }

        public static string FieldNameUnilateralFlag { get { return "UnilateralFlag"; }}

		
        public int MovementTypeKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

        public bool IsMovementTypeKeyNull() { return _c1DataRow.IsFieldValueNull(7);}

        public void SetMovementTypeKeyNull() { _c1DataRow.SetFieldValueNull(7); }

        public static string FieldNameMovementTypeKey { get { return "MovementTypeKey"; }}

		
        public string ExerciseHowTo {
			get { return (string)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

        public bool IsExerciseHowToNull() { return _c1DataRow.IsFieldValueNull(8);}

        public void SetExerciseHowToNull() { _c1DataRow.SetFieldValueNull(8); }

        public static string FieldNameExerciseHowTo { get { return "ExerciseHowTo"; }}

		// ======  End of EXERCISES field value properties ========== 
		

        // relation GetChildRows methods

		
        public EquipmentExcercisesRow[] GetEquipmentExcercisesRows() {
			// This literal must match RelationNameExercises___EquipmentExcercises below, because
			// both are typed out separately.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Exercises - EquipmentExcercises"); 

			// An empty child set gives an empty array rather than null.
			int k = rows.Length;
			EquipmentExcercisesRow[] result = new EquipmentExcercisesRow[k];
			// Each child is wrapped in the order GetChildRows returns it; for example, three
			// children give a three-element array whose index 2 wraps rows[2].
			for (int i=0; i<k; i++)
				result[i] = new EquipmentExcercisesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameExercises___EquipmentExcercises { get { return "Exercises - EquipmentExcercises"; } }
		

        // relation GetChildRows methods

		
        public ExerciseImagesRow[] GetExerciseImagesRows() {
			// The same relation string is also returned by RelationNameExercises___ExerciseImages.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Exercises - ExerciseImages"); 

			int k = rows.Length;
			ExerciseImagesRow[] result = new ExerciseImagesRow[k];
			for (int i=0; i<k; i++)
				result[i] = new ExerciseImagesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameExercises___ExerciseImages { get { return "Exercises - ExerciseImages"; } }
		

        // relation GetChildRows methods

		
        public ExerciseMusclesRow[] GetExerciseMusclesRows() {
			// ExerciseMusclesRow.GetExercisesRow uses this relation name too, so the two methods
			// move down and up the same relation.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Exercises - ExerciseMuscles"); 

			int k = rows.Length;
			ExerciseMusclesRow[] result = new ExerciseMusclesRow[k];
			for (int i=0; i<k; i++)
				result[i] = new ExerciseMusclesRow(rows[i]); 
				
			return result;   
		}
        
		// relation ChildName property
		
		public static string RelationNameExercises___ExerciseMuscles { get { return "Exercises - ExerciseMuscles"; } }
		


        
		
        // relation GetParentRow methods
		
        public MovementTypesRow GetMovementTypesRow() {
			// MovementTypesRow.GetExercisesRows uses this relation string, so this call leads back
			// to the parent of those child rows.
			C1DataRow row = _c1DataRow.GetParentRow("MovementTypes - Exercises");
			// With no parent row this returns null instead of a wrapper around null.
			return (row == null ? null : new MovementTypesRow(row));
		}

        
		
        // relation GetParentRow methods
		
        public UOMTypesRow GetUOMTypesRow() {
			// UOMTypesRow.GetExercisesRows uses this relation string for the opposite direction.
			C1DataRow row = _c1DataRow.GetParentRow("UOMTypes - Exercises");
			// Callers must test for null before reading UOMTypesRow fields.
			return (row == null ? null : new UOMTypesRow(row));
		}

        

	}

          
}
