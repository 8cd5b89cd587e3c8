using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOplan_ExerInfo table or view, for use in code.
    /// </summary>
    public class WOplan_ExerInfoRow
    {
        /// <summary>
        /// The only state this wrapper holds; accessors go through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// No checks happen here; Obj is the checked path.
        /// </summary>
        internal WOplan_ExerInfoRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOplan_ExerInfoRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOplan_ExerInfo view, otherwise returns null.
        /// </summary>
        public static WOplan_ExerInfoRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset. This name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOplan_ExerInfo"))
                return null; 
			else
                return new WOplan_ExerInfoRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOplan_ExerInfo") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOplan_ExerInfo"; } }

        #region WOPlanExerciseKey

        /// <summary>
        /// Gets/Sets the WOPlanExerciseKey field value.
        /// </summary>
        public Int32 WOPlanExerciseKey
        {
            // Position 0 must be WOPlanExerciseKey. The unboxing cast throws InvalidCastException
            // unless the stored value is an Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WOPlanExerciseKey field value is null or not.
        /// </summary>
        public Boolean IsWOPlanExerciseKeyNull()
        {
            // Check this before reading the key when it may be null.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WOPlanExerciseKey field value to dbnull.
        /// </summary>
        public void SetWOPlanExerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WOPlanExerciseKey") of field.
        /// </summary>
		public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; } }

        #endregion

        #region WOplan Desc

        /// <summary>
        /// Gets/Sets the WOplan Desc field value.
        /// </summary>
        public String WOplan_Desc
        {
            // Position 1 is a column whose name contains a space; the property spells it with an
            // underscore.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WOplan Desc field value is null or not.
        /// </summary>
        public Boolean IsWOplan_DescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WOplan Desc field value to dbnull.
        /// </summary>
        public void SetWOplan_DescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WOplan Desc") of field.
        /// </summary>
		public static string FieldNameWOplan_Desc { get { return "WOplan Desc"; } }

        #endregion

        #region FK Row(s)

        /// <summary>
        /// This method returns WOPlanExercisesRow associated with this row. 
        /// </summary>
        public WOPlanExercisesRow GetWOPlanExercisesRow()
        {
        	// The relation name must match the schema exactly, spaces around the dash included.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("WOPlanExercises - WOplan_ExerInfo");
            // Returns null when no parent row is found.
            return relatedRow == null ? null : new WOPlanExercisesRow(relatedRow);
        }

        #endregion
    }
}
