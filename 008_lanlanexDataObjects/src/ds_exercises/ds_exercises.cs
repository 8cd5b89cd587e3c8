using System;
using System.Data;

using C1.Data;  


namespace lanlanex.DataObjects.ds_exercises{
    // ================================================================
    // 
    // Screen:      Exer_Equip
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class Exer_EquipRow
    {
        // This class accesses Exer_Equip rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (Exer_EquipRow)
        internal Exer_EquipRow(C1DataRow aRow)
		{
			// Unlike the table wrappers, the wrappers in this namespace belong to the
			// "ds_exercises" data set. Obj checks that name too.
			_c1DataRow = aRow;
		}

        // method to create a Exer_EquipRow object from a C1DataRow object
        public static Exer_EquipRow Obj(C1DataRow aRow) { 
            // The row must belong to the "Exer_Equip" table view inside the "ds_exercises" rowset.
            // A row with the same table name but an empty set name is turned away.
            if (aRow != null && aRow.CheckFullRowsetName("ds_exercises", Exer_EquipRow.TableViewName))
                return new Exer_EquipRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableViewName { get { return "Exer_Equip"; } }

        // ========  start of EXER_EQUIP field value properties ========== 
		
        public int EquipmentKey {
			// Exer_Equip has only two ordinals, 0 and 1, and no relation getters.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsEquipmentKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetEquipmentKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameEquipmentKey { get { return "EquipmentKey"; }}

		
        public string EquipmentDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsEquipmentDescNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetEquipmentDescNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameEquipmentDesc { get { return "EquipmentDesc"; }}

		// ======  End of EXER_EQUIP field value properties ========== 
		

	}

          

    // ================================================================
    // 
    // Screen:      ExerciseMuscles
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class ExerciseMusclesRow
    {
        // This class accesses ExerciseMuscles rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (ExerciseMusclesRow)
        internal ExerciseMusclesRow(C1DataRow aRow)
		{
			// ExercisesRow.GetExerciseMusclesRows builds these wrappers directly, without the
			// rowset check that Obj makes.
			_c1DataRow = aRow;
		}

        // method to create a ExerciseMusclesRow object from a C1DataRow object
        public static ExerciseMusclesRow Obj(C1DataRow aRow) { 
            // The row must be in the "ExerciseMuscles" view of "ds_exercises". Otherwise Obj
            // returns null.
            if (aRow != null && aRow.CheckFullRowsetName("ds_exercises", ExerciseMusclesRow.TableViewName))
                return new ExerciseMusclesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableViewName { get { return "ExerciseMuscles"; } }

        // ========  start of EXERCISEMUSCLES field value properties ========== 
		
        public int ExerciseMuscleKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsExerciseMuscleKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetExerciseMuscleKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameExerciseMuscleKey { get { return "ExerciseMuscleKey"; }}

		
        /// <summary>
        /// ExerciseKey is at ordinal 1 here but at ordinal 0 in ExercisesRow. Ordinals are per
        /// table, so they must not be copied between wrappers.
        /// </summary>
        public int ExerciseKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetExerciseKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameExerciseKey { get { return "ExerciseKey"; }}

		
        public int MuscleKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsMuscleKeyNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetMuscleKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameMuscleKey { get { return "MuscleKey"; }}

		
        public bool ExerciseMuscleActiveFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsExerciseMuscleActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetExerciseMuscleActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameExerciseMuscleActiveFlag { get { return "ExerciseMuscleActiveFlag"; }}

		
        public string Notes {
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

        public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4);}

        public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameNotes { get { return "Notes"; }}

		// ======  End of EXERCISEMUSCLES field value properties ========== 
		


        
		
        // relation GetParentRow methods
		
        public ExercisesRow GetExercisesRow() {
			// This goes back up the "Exercises - ExerciseMuscles" relation that ExercisesRow walks
			// down. If no exercise row matches, the result is null.
			C1DataRow row = _c1DataRow.GetParentRow("Exercises - ExerciseMuscles");
			return (row == null ? null : new ExercisesRow(row));
		}

        

	}

          
}
