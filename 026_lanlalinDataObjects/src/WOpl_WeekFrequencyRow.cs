using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_WeekFrequency table or view, for use in code.
    /// </summary>
    public class WOpl_WeekFrequencyRow
    {
        /// <summary>
        /// The only state this wrapper holds; all access goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Unchecked constructor; use Obj for the null and rowset checks.
        /// </summary>
        internal WOpl_WeekFrequencyRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_WeekFrequencyRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_WeekFrequency view, otherwise returns null.
        /// </summary>
        public static WOpl_WeekFrequencyRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row bound elsewhere. The name must equal TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_WeekFrequency"))
                return null; 
			else
                return new WOpl_WeekFrequencyRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_WeekFrequency") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_WeekFrequency"; } }

        #region WeekFrequencyKey

        /// <summary>
        /// Gets/Sets the WeekFrequencyKey field value.
        /// </summary>
        public Int32 WeekFrequencyKey
        {
            // Position 0 must be WeekFrequencyKey. The unboxing cast needs a stored Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // Writes to position 0, the same index the getter reads.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WeekFrequencyKey field value is null or not.
        /// </summary>
        public Boolean IsWeekFrequencyKeyNull()
        {
            // Call this first when nulls are possible.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WeekFrequencyKey field value to dbnull.
        /// </summary>
        public void SetWeekFrequencyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WeekFrequencyKey") of field.
        /// </summary>
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }

        #endregion

        #region WeekFrequencyDesc

        /// <summary>
        /// Gets/Sets the WeekFrequencyDesc field value.
        /// </summary>
        public String WeekFrequencyDesc
        {
            // Position 1 must stay WeekFrequencyDesc.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WeekFrequencyDesc field value is null or not.
        /// </summary>
        public Boolean IsWeekFrequencyDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WeekFrequencyDesc field value to dbnull.
        /// </summary>
        public void SetWeekFrequencyDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WeekFrequencyDesc") of field.
        /// </summary>
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }

        #endregion

    }
}
