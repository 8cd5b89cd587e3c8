using System;
using System.Data;
using C1.Data; 

namespace lanlanex.DataObjects{
    // ================================================================
    // 
    // Screen:      WorkoutClasses
    // Version:     1.0
    //
    // ================================================================ 
    //
    public class WorkoutClassesRow
    {
        // This class accesses WorkoutClasses rows in C1 DataSet using strongly typed property accessors
        // The rows are wrapped around C1DataRow (member _c1DataRow) that does all the saving, refreshing, field level validation,
        // data binding, indexing, and so on

        private C1DataRow _c1DataRow;

        // The constructor is internal so that only classes in this assembly 
        // can create instances of this class (WorkoutClassesRow)
        internal WorkoutClassesRow(C1DataRow aRow)
		{
			_c1DataRow = aRow;
		}

        // method to create a WorkoutClassesRow object from a C1DataRow object
        public static WorkoutClassesRow Obj(C1DataRow aRow) { 
            // Only rows of the "WorkoutClasses" rowset are wrapped. Anything else gives null.
            if (aRow != null && aRow.CheckFullRowsetName("", WorkoutClassesRow.TableName))
                return new WorkoutClassesRow(aRow); 
            else
                return null;
        }
 
        // The underlying C1DataRow
        public C1DataRow Row { get{ return _c1DataRow; } }


		// Table name and field name properties

        public static string TableName { get { return "WorkoutClasses"; } }

        // ========  start of WORKOUTCLASSES field value properties ========== 
		
        public int WorkoutClassKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

        public bool IsWorkoutClassKeyNull() { return _c1DataRow.IsFieldValueNull(0);}

        public void SetWorkoutClassKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWorkoutClassKey { get { return "WorkoutClassKey"; }}

		
        public string WorkoutClassDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

        public bool IsWorkoutClassDescNull() { return _c1DataRow.IsFieldValueNull(1);}

        public void SetWorkoutClassDescNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWorkoutClassDesc { get { return "WorkoutClassDesc"; }}

		
        public bool WorkoutClassActiveFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

        public bool IsWorkoutClassActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2);}

        public void SetWorkoutClassActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameWorkoutClassActiveFlag { get { return "WorkoutClassActiveFlag"; }}

		
        /// <summary>
        /// SportsFlag, TrainingFlag, LeisureFlag and DayToDayFlag are separate bool columns, so any
        /// mix of them can be set at once.
        /// </summary>
        public bool SportsFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

        public bool IsSportsFlagNull() { return _c1DataRow.IsFieldValueNull(3);}

        public void SetSportsFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameSportsFlag { get { return "SportsFlag"; }}

		
        public bool TrainingFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

        public bool IsTrainingFlagNull() { return _c1DataRow.IsFieldValueNull(4);}

        public void SetTrainingFlagNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameTrainingFlag { get { return "TrainingFlag"; }}

		
        public bool LeisureFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

        public bool IsLeisureFlagNull() { return _c1DataRow.IsFieldValueNull(5);}

        public void SetLeisureFlagNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameLeisureFlag { get { return "LeisureFlag"; }}

		
        public bool DayToDayFlag {
			get { return (bool)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

        public bool IsDayToDayFlagNull() { return _c1DataRow.IsFieldValueNull(6);}

        public void SetDayToDayFlagNull() { _c1DataRow.SetFieldValueNull(6); }

        public static string FieldNameDayToDayFlag { get { return "DayToDayFlag"; }}

		
        /// <summary>
        /// SeqNo is a plain int column. This class does nothing to keep it unique or in sequence.
        /// </summary>
        public int SeqNo {
			// As with every accessor here, reading a null SeqNo fails the cast, so call
			// IsSeqNoNull first.
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

        public bool IsSeqNoNull() { return _c1DataRow.IsFieldValueNull(7);}

        public void SetSeqNoNull() { _c1DataRow.SetFieldValueNull(7); }

        public static string FieldNameSeqNo { get { return "SeqNo"; }}

		// ======  End of WORKOUTCLASSES field value properties ========== 
		


        

	}

          
}
