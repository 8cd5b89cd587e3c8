using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_Timing table or view, for use in code.
    /// </summary>
    public class WOpl_TimingRow
    {
        /// <summary>
        /// The only state this wrapper holds; accessors go through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// No checks happen here; Obj is the checked path.
        /// </summary>
        internal WOpl_TimingRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_TimingRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_Timing view, otherwise returns null.
        /// </summary>
        public static WOpl_TimingRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset. This name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_Timing"))
                return null; 
			else
                return new WOpl_TimingRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_Timing") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_Timing"; } }

        #region WorkoutTimingKey

        /// <summary>
        /// Gets/Sets the WorkoutTimingKey field value.
        /// </summary>
        public Int32 WorkoutTimingKey
        {
            // Position 0 must be WorkoutTimingKey. The unboxing cast throws InvalidCastException
            // unless the stored value is an Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // Writes to position 0, the index the getter reads.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WorkoutTimingKey field value is null or not.
        /// </summary>
        public Boolean IsWorkoutTimingKeyNull()
        {
            // Check this before reading the key when it may be null.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WorkoutTimingKey field value to dbnull.
        /// </summary>
        public void SetWorkoutTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WorkoutTimingKey") of field.
        /// </summary>
		public static string FieldNameWorkoutTimingKey { get { return "WorkoutTimingKey"; } }

        #endregion

        #region WorkoutTimingDesc

        /// <summary>
        /// Gets/Sets the WorkoutTimingDesc field value.
        /// </summary>
        public String WorkoutTimingDesc
        {
            // Position 1 must stay WorkoutTimingDesc; the cast reads whatever column sits at that
            // index.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WorkoutTimingDesc field value is null or not.
        /// </summary>
        public Boolean IsWorkoutTimingDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WorkoutTimingDesc field value to dbnull.
        /// </summary>
        public void SetWorkoutTimingDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WorkoutTimingDesc") of field.
        /// </summary>
		public static string FieldNameWorkoutTimingDesc { get { return "WorkoutTimingDesc"; } }

        #endregion

    }
}
