using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_EquipExer table or view, for use in code.
    /// </summary>
    public class WOpl_EquipExerRow
    {
        /// <summary>
        /// The only state this wrapper holds; reads and writes go through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// No checks happen here; Obj is the checked entry point.
        /// </summary>
        internal WOpl_EquipExerRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_EquipExerRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_EquipExer view, otherwise returns null.
        /// </summary>
        public static WOpl_EquipExerRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset. This name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_EquipExer"))
                return null; 
			else
                return new WOpl_EquipExerRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_EquipExer") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_EquipExer"; } }

        #region EquipmentExcerciseKey

        /// <summary>
        /// Gets/Sets the EquipmentExcerciseKey field value.
        /// </summary>
        public Int32 EquipmentExcerciseKey
        {
            // Position 0 must be EquipmentExcerciseKey. The unboxing cast throws
            // InvalidCastException unless the stored value is an Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the EquipmentExcerciseKey field value is null or not.
        /// </summary>
        public Boolean IsEquipmentExcerciseKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the EquipmentExcerciseKey field value to dbnull.
        /// </summary>
        public void SetEquipmentExcerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("EquipmentExcerciseKey") of field.
        /// </summary>
		public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; } }

        #endregion

        #region Equipment

        /// <summary>
        /// Gets/Sets the Equipment field value.
        /// </summary>
        public String Equipment
        {
            // Positions 1 to 4 are read in column order, so inserting a column into the view
            // shifts every index after it.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the Equipment field value is null or not.
        /// </summary>
        public Boolean IsEquipmentNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the Equipment field value to dbnull.
        /// </summary>
        public void SetEquipmentNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("Equipment") of field.
        /// </summary>
		public static string FieldNameEquipment { get { return "Equipment"; } }

        #endregion

        #region Exercise

        /// <summary>
        /// Gets/Sets the Exercise field value.
        /// </summary>
        public String Exercise
        {
            // Position 2 is Exercise; it must keep this place in the view.
            get {return (String)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Returns wether the Exercise field value is null or not.
        /// </summary>
        public Boolean IsExerciseNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets the Exercise field value to dbnull.
        /// </summary>
        public void SetExerciseNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Returns the name ("Exercise") of field.
        /// </summary>
		public static string FieldNameExercise { get { return "Exercise"; } }

        #endregion

        #region Muscle Group

        /// <summary>
        /// Gets/Sets the Muscle Group field value.
        /// </summary>
        public String Muscle_Group
        {
            // The column name contains a space, so the property uses an underscore while
            // FieldNameMuscle_Group keeps the real name.
            get {return (String)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Returns wether the Muscle Group field value is null or not.
        /// </summary>
        public Boolean IsMuscle_GroupNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets the Muscle Group field value to dbnull.
        /// </summary>
        public void SetMuscle_GroupNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Returns the name ("Muscle Group") of field.
        /// </summary>
		public static string FieldNameMuscle_Group { get { return "Muscle Group"; } }

        #endregion

        #region Equipment Exercise

        /// <summary>
        /// Gets/Sets the Equipment Exercise field value.
        /// </summary>
        public String Equipment_Exercise
        {
            // Position 4 is the last column this wrapper reads. The name contains a space, as the
            // field-name accessor shows.
            get {return (String)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Returns wether the Equipment Exercise field value is null or not.
        /// </summary>
        public Boolean IsEquipment_ExerciseNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets the Equipment Exercise field value to dbnull.
        /// </summary>
        public void SetEquipment_ExerciseNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Returns the name ("Equipment Exercise") of field.
        /// </summary>
		public static string FieldNameEquipment_Exercise { get { return "Equipment Exercise"; } }

        #endregion

    }
}
