using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_WorkoutTypes table or view, for use in code.
    /// </summary>
    public class WOpl_WorkoutTypesRow
    {
        /// <summary>
        /// The only state this wrapper holds; all access goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Unchecked constructor; Obj performs the null and rowset checks.
        /// </summary>
        internal WOpl_WorkoutTypesRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_WorkoutTypesRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_WorkoutTypes view, otherwise returns null.
        /// </summary>
        public static WOpl_WorkoutTypesRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row bound elsewhere. This name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_WorkoutTypes"))
                return null; 
			else
                return new WOpl_WorkoutTypesRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_WorkoutTypes") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_WorkoutTypes"; } }

        #region WorkoutTypeKey

        /// <summary>
        /// Gets/Sets the WorkoutTypeKey field value.
        /// </summary>
        public Int32 WorkoutTypeKey
        {
            // Position 0 must be WorkoutTypeKey. The unboxing cast requires a stored Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // Writes to position 0, the index the getter reads.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WorkoutTypeKey field value is null or not.
        /// </summary>
        public Boolean IsWorkoutTypeKeyNull()
        {
            // Call this before reading when nulls are possible.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WorkoutTypeKey field value to dbnull.
        /// </summary>
        public void SetWorkoutTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WorkoutTypeKey") of field.
        /// </summary>
		public static string FieldNameWorkoutTypeKey { get { return "WorkoutTypeKey"; } }

        #endregion

        #region Workout Type

        /// <summary>
        /// Gets/Sets the Workout Type field value.
        /// </summary>
        public String Workout_Type
        {
            // Position 1 holds a column whose name contains a space; FieldNameWorkout_Type returns
            // the real name.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the Workout Type field value is null or not.
        /// </summary>
        public Boolean IsWorkout_TypeNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the Workout Type field value to dbnull.
        /// </summary>
        public void SetWorkout_TypeNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("Workout Type") of field.
        /// </summary>
		public static string FieldNameWorkout_Type { get { return "Workout Type"; } }

        #endregion

    }
}
