using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOplan_rpt_woplan_Athlete_Fltr table or view, for use in code.
    /// </summary>
    public class WOplan_rpt_woplan_Athlete_FltrRow
    {
        /// <summary>
        /// The only state this wrapper holds; every accessor goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// The constructor skips the checks that Obj performs, so it is internal.
        /// </summary>
        internal WOplan_rpt_woplan_Athlete_FltrRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOplan_rpt_woplan_Athlete_FltrRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOplan_rpt_woplan_Athlete_Fltr view, otherwise returns null.
        /// </summary>
        public static WOplan_rpt_woplan_Athlete_FltrRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset. This name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOplan_rpt_woplan_Athlete_Fltr"))
                return null; 
			else
                return new WOplan_rpt_woplan_Athlete_FltrRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOplan_rpt_woplan_Athlete_Fltr") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOplan_rpt_woplan_Athlete_Fltr"; } }

        #region AthleteKey

        /// <summary>
        /// Gets/Sets the AthleteKey field value.
        /// </summary>
        public Int32 AthleteKey
        {
            // Position 0 must be AthleteKey. The unboxing cast throws InvalidCastException unless
            // the stored value is an Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // Writes to position 0, the index the getter reads.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the AthleteKey field value is null or not.
        /// </summary>
        public Boolean IsAthleteKeyNull()
        {
            // Call this first when AthleteKey may be null.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the AthleteKey field value to dbnull.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("AthleteKey") of field.
        /// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

        #endregion

        #region AthleteName

        /// <summary>
        /// Gets/Sets the AthleteName field value.
        /// </summary>
        public String AthleteName
        {
            // Position 1 must stay AthleteName; the cast reads whatever column sits at that index.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the AthleteName field value is null or not.
        /// </summary>
        public Boolean IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the AthleteName field value to dbnull.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("AthleteName") of field.
        /// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }

        #endregion

    }
}
