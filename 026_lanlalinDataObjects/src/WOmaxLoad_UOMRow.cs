using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOmaxLoad_UOM table or view, for use in code.
    /// </summary>
    public class WOmaxLoad_UOMRow
    {
        /// <summary>
        /// The only state this wrapper holds; every accessor goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// The constructor skips the null and rowset checks that Obj performs, so it is internal.
        /// </summary>
        internal WOmaxLoad_UOMRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOmaxLoad_UOMRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOmaxLoad_UOM view, otherwise returns null.
        /// </summary>
        public static WOmaxLoad_UOMRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or for a row from another rowset. The name here must
			// match TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOmaxLoad_UOM"))
                return null; 
			else
                return new WOmaxLoad_UOMRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOmaxLoad_UOM") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOmaxLoad_UOM"; } }

        #region TestGroupSubjectKey

        /// <summary>
        /// Gets/Sets the TestGroupSubjectKey field value.
        /// </summary>
        public Int32 TestGroupSubjectKey
        {
            // Position 0 must be TestGroupSubjectKey. The unboxing cast throws
            // InvalidCastException unless the stored value is exactly Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // Writes to position 0, the same index the getter uses.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the TestGroupSubjectKey field value is null or not.
        /// </summary>
        public Boolean IsTestGroupSubjectKeyNull()
        {
            // Call this first when the field can be a database null.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the TestGroupSubjectKey field value to dbnull.
        /// </summary>
        public void SetTestGroupSubjectKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("TestGroupSubjectKey") of field.
        /// </summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

        #endregion

        #region UOMDesc

        /// <summary>
        /// Gets/Sets the UOMDesc field value.
        /// </summary>
        public String UOMDesc
        {
            // Position 1 must stay UOMDesc; a reordered view would make this cast read another
            // column.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the UOMDesc field value is null or not.
        /// </summary>
        public Boolean IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the UOMDesc field value to dbnull.
        /// </summary>
        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("UOMDesc") of field.
        /// </summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; } }

        #endregion

        #region FK Row(s)

        /// <summary>
        /// This method returns WOmaxLoad_Athlete_InfoRow associated with this row. 
        /// </summary>
        public WOmaxLoad_Athlete_InfoRow GetWOmaxLoad_Athlete_InfoRow()
        {
        	// The relation name has to match the schema exactly, spacing around the dash included.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("WOmaxLoad_Athlete_Info - WOmaxLoad_UOM");
            // A missing parent gives null rather than an exception.
            return relatedRow == null ? null : new WOmaxLoad_Athlete_InfoRow(relatedRow);
        }

        #endregion
    }
}
