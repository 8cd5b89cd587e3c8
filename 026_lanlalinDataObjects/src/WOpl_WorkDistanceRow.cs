using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_WorkDistance table or view, for use in code.
    /// </summary>
    public class WOpl_WorkDistanceRow
    {
        /// <summary>
        /// The only state this wrapper holds; every accessor uses this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// No checks happen here; Obj performs them.
        /// </summary>
        internal WOpl_WorkDistanceRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_WorkDistanceRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_WorkDistance view, otherwise returns null.
        /// </summary>
        public static WOpl_WorkDistanceRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset; keep this name equal to
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_WorkDistance"))
                return null; 
			else
                return new WOpl_WorkDistanceRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_WorkDistance") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_WorkDistance"; } }

        #region WorkDistanceKey

        /// <summary>
        /// Gets/Sets the WorkDistanceKey field value.
        /// </summary>
        public Int32 WorkDistanceKey
        {
            // Positions 0 to 6 follow the view's column order. The three Int32 keys at 0 to 2
            // throw InvalidCastException if the stored type differs.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WorkDistanceKey field value is null or not.
        /// </summary>
        public Boolean IsWorkDistanceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WorkDistanceKey field value to dbnull.
        /// </summary>
        public void SetWorkDistanceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WorkDistanceKey") of field.
        /// </summary>
		public static string FieldNameWorkDistanceKey { get { return "WorkDistanceKey"; } }

        #endregion

        #region WOPlanExerciseKey

        /// <summary>
        /// Gets/Sets the WOPlanExerciseKey field value.
        /// </summary>
        public Int32 WOPlanExerciseKey
        {
            // Position 1 holds WOPlanExerciseKey, the same value that links this row to its
            // WOPlanExercises parent.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WOPlanExerciseKey field value is null or not.
        /// </summary>
        public Boolean IsWOPlanExerciseKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WOPlanExerciseKey field value to dbnull.
        /// </summary>
        public void SetWOPlanExerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WOPlanExerciseKey") of field.
        /// </summary>
		public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; } }

        #endregion

        #region EquipmentExcerciseKey

        /// <summary>
        /// Gets/Sets the EquipmentExcerciseKey field value.
        /// </summary>
        public Int32 EquipmentExcerciseKey
        {
            // Position 2 holds EquipmentExcerciseKey.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Returns wether the EquipmentExcerciseKey field value is null or not.
        /// </summary>
        public Boolean IsEquipmentExcerciseKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets the EquipmentExcerciseKey field value to dbnull.
        /// </summary>
        public void SetEquipmentExcerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Returns the name ("EquipmentExcerciseKey") of field.
        /// </summary>
		public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; } }

        #endregion

        #region Athlete

        /// <summary>
        /// Gets/Sets the Athlete field value.
        /// </summary>
        public String Athlete
        {
            // Position 3 holds the Athlete text.
            get {return (String)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Returns wether the Athlete field value is null or not.
        /// </summary>
        public Boolean IsAthleteNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets the Athlete field value to dbnull.
        /// </summary>
        public void SetAthleteNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Returns the name ("Athlete") of field.
        /// </summary>
		public static string FieldNameAthlete { get { return "Athlete"; } }

        #endregion

        #region Distance

        /// <summary>
        /// Gets/Sets the Distance field value.
        /// </summary>
        public Single Distance
        {
            // The cast needs a boxed Single; a stored Double throws InvalidCastException.
            get {return (Single)_c1DataRow.GetFieldValueNotNull(4); }
            // Single keeps about 7 significant digits, so 1234.5678 is stored as about 1234.568.
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Returns wether the Distance field value is null or not.
        /// </summary>
        public Boolean IsDistanceNull()
        {
            // Check this before reading Distance when it may be null.
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets the Distance field value to dbnull.
        /// </summary>
        public void SetDistanceNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Returns the name ("Distance") of field.
        /// </summary>
		public static string FieldNameDistance { get { return "Distance"; } }

        #endregion

        #region UOM

        /// <summary>
        /// Gets/Sets the UOM field value.
        /// </summary>
        public String UOM
        {
            // Position 5 holds the unit text for Distance.
            get {return (String)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        /// <summary>
        /// Returns wether the UOM field value is null or not.
        /// </summary>
        public Boolean IsUOMNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Sets the UOM field value to dbnull.
        /// </summary>
        public void SetUOMNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Returns the name ("UOM") of field.
        /// </summary>
		public static string FieldNameUOM { get { return "UOM"; } }

        #endregion

        #region Athlete WorkDistance

        /// <summary>
        /// Gets/Sets the Athlete WorkDistance field value.
        /// </summary>
        public String Athlete_WorkDistance
        {
            // The column name contains a space; the field-name accessor returns the real name.
            get {return (String)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        /// <summary>
        /// Returns wether the Athlete WorkDistance field value is null or not.
        /// </summary>
        public Boolean IsAthlete_WorkDistanceNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Sets the Athlete WorkDistance field value to dbnull.
        /// </summary>
        public void SetAthlete_WorkDistanceNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// Returns the name ("Athlete WorkDistance") of field.
        /// </summary>
		public static string FieldNameAthlete_WorkDistance { get { return "Athlete WorkDistance"; } }

        #endregion

        #region FK Row(s)

        /// <summary>
        /// This method returns WOPlanExercisesRow associated with this row. 
        /// </summary>
        public WOPlanExercisesRow GetWOPlanExercisesRow()
        {
        	// The relation name must match the schema exactly, including the spaces around the
        	// dash.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("WOPlanExercises - WOpl_WorkDistance");
            // A missing parent gives null.
            return relatedRow == null ? null : new WOPlanExercisesRow(relatedRow);
        }

        #endregion
    }
}
