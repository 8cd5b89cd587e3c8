using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOplan_Info table or view, for use in code.
    /// </summary>
    public class WOplan_InfoRow
    {
        /// <summary>
        /// The only state this wrapper holds; all access goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Unchecked constructor; use Obj.
        /// </summary>
        internal WOplan_InfoRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOplan_InfoRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOplan_Info view, otherwise returns null.
        /// </summary>
        public static WOplan_InfoRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row bound elsewhere. The name must match TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOplan_Info"))
                return null; 
			else
                return new WOplan_InfoRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOplan_Info") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOplan_Info"; } }

        #region WOplanTimingKey

        /// <summary>
        /// Gets/Sets the WOplanTimingKey field value.
        /// </summary>
        public Int32 WOplanTimingKey
        {
            // Position 0 must be WOplanTimingKey. The unboxing cast requires a stored Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WOplanTimingKey field value is null or not.
        /// </summary>
        public Boolean IsWOplanTimingKeyNull()
        {
            // Check this before reading the key when nulls are possible.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WOplanTimingKey field value to dbnull.
        /// </summary>
        public void SetWOplanTimingKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WOplanTimingKey") of field.
        /// </summary>
		public static string FieldNameWOplanTimingKey { get { return "WOplanTimingKey"; } }

        #endregion

        #region WOplan Desc

        /// <summary>
        /// Gets/Sets the WOplan Desc field value.
        /// </summary>
        public String WOplan_Desc
        {
            // Position 1 is a column whose name contains a space; FieldNameWOplan_Desc returns the
            // real name.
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
        /// This method returns WOplanTimingRow associated with this row. 
        /// </summary>
        public WOplanTimingRow GetWOplanTimingRow()
        {
        	// The relation name must match the schema exactly, including the spaces around the
        	// dash.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("WOplanTiming - WOplan_Info");
            // A missing parent gives null rather than an exception.
            return relatedRow == null ? null : new WOplanTimingRow(relatedRow);
        }

        #endregion
    }
}
