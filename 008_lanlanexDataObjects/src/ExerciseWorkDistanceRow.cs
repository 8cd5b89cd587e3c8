using System;
using System.Data;
using C1.Data; 

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      ExerciseWorkDistance
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class ExerciseWorkDistanceRow
    {
        // This class accesses ExerciseWorkDistance rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (ExerciseWorkDistanceRow)
        internal ExerciseWorkDistanceRow(C1DataRow aRow)
		{
			_c1DataRow = aRow;
		}

        // method to create a ExerciseWorkDistanceRow object from a C1DataRow object
        public static ExerciseWorkDistanceRow Obj(C1DataRow aRow) { 
            // The rowset check uses the empty first argument and "ExerciseWorkDistance". Rows from
            // other tables give null.
            if (aRow != null && aRow.CheckFullRowsetName("", ExerciseWorkDistanceRow.TableName))
                return new ExerciseWorkDistanceRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "ExerciseWorkDistance"; } }

        // ========  start of EXERCISEWORKDISTANCE field value properties ========== 
		
        public int WorkDistanceKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsWorkDistanceKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetWorkDistanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWorkDistanceKey { get { return "WorkDistanceKey"; }}

		
        public int AthleteKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

		
        /// <summary>
        /// Ordinal 2 is unboxed as float. The cast works only if the stored value is exactly a
        /// Single, not a double or a decimal.
        /// </summary>
        public float Distance {
			get { return (float)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsDistanceNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetDistanceNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameDistance { get { return "Distance"; }}

		
        /// <summary>
        /// Key into EquipmentExcercises. Note the field spelling "Exercise" against the relation
        /// spelling "Excercises".
        /// </summary>
        public int EquipmentExerciseKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsEquipmentExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetEquipmentExerciseKeyNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameEquipmentExerciseKey { get { return "EquipmentExerciseKey"; }}

		// ======  End of EXERCISEWORKDISTANCE field value properties ========== 
		


        
		
        // relation GetParentRow methods
		
        public AthletesRow GetAthletesRow() {
			// Each parent getter returns null when its relation finds no matching parent row.
			C1DataRow row = _c1DataRow.GetParentRow("Athletes - ExerciseWorkDistance");
			return (row == null ? null : new AthletesRow(row));
		}

        
		
        // relation GetParentRow methods
		
        public EquipmentExcercisesRow GetEquipmentExcercisesRow() {
			C1DataRow row = _c1DataRow.GetParentRow("EquipmentExcercises - ExerciseWorkDistance");
			return (row == null ? null : new EquipmentExcercisesRow(row));
		}

        
		
        // relation GetParentRow methods
		
        public Exer_Athlete_InfoRow GetExer_Athlete_InfoRow() {
			// The Exer_Athlete_Info parent is reached through its own relation, separate from
			// Athletes, even though both share this row.
			C1DataRow row = _c1DataRow.GetParentRow("Exer_Athlete_Info - ExerciseWorkDistance");
			return (row == null ? null : new Exer_Athlete_InfoRow(row));
		}

        

	}

          
}
