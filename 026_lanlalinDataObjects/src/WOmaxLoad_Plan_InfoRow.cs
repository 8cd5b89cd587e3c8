using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOmaxLoad_Plan_Info table or view, for use in code.
    /// </summary>
    public class WOmaxLoad_Plan_InfoRow
    {
        /// <summary>
        /// The only state this wrapper holds. Every property reads and writes through this row, so
        /// changes made here are seen by anyone else holding the same C1DataRow.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// The constructor does no null or rowset check. Code outside the assembly must go through
        /// Obj, which performs both checks.
        /// </summary>
        internal WOmaxLoad_Plan_InfoRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOmaxLoad_Plan_InfoRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOmaxLoad_Plan_Info view, otherwise returns null.
        /// </summary>
        public static WOmaxLoad_Plan_InfoRow Obj(C1DataRow c1DataRow)
        {
			// Returns null both for a null row and for a row bound to any other rowset, so callers
			// cannot tell the two cases apart. The name passed here must stay equal to TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOmaxLoad_Plan_Info"))
                return null; 
			else
                return new WOmaxLoad_Plan_InfoRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOmaxLoad_Plan_Info") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOmaxLoad_Plan_Info"; } }

        #region MaxLoadReadEventKey

        /// <summary>
        /// Gets/Sets the MaxLoadReadEventKey field value.
        /// </summary>
        public Int32 MaxLoadReadEventKey
        {
            // Field 0 is read by position, so the view's column order must keep
            // MaxLoadReadEventKey first. The unboxing cast needs a boxed Int32; any other numeric
            // type throws InvalidCastException.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            // The value is written as a boxed Int32 at position 0, the same index the getter
            // reads.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the MaxLoadReadEventKey field value is null or not.
        /// </summary>
        public Boolean IsMaxLoadReadEventKeyNull()
        {
            // Check this before reading the property when the column may hold a database null.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the MaxLoadReadEventKey field value to dbnull.
        /// </summary>
        public void SetMaxLoadReadEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("MaxLoadReadEventKey") of field.
        /// </summary>
		public static string FieldNameMaxLoadReadEventKey { get { return "MaxLoadReadEventKey"; } }

        #endregion

        #region WOPlanTitle

        /// <summary>
        /// Gets/Sets the WOPlanTitle field value.
        /// </summary>
        public String WOPlanTitle
        {
            // Position 1 must stay the WOPlanTitle column; if the view reorders its columns, this
            // cast reads the wrong field.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WOPlanTitle field value is null or not.
        /// </summary>
        public Boolean IsWOPlanTitleNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WOPlanTitle field value to dbnull.
        /// </summary>
        public void SetWOPlanTitleNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WOPlanTitle") of field.
        /// </summary>
		public static string FieldNameWOPlanTitle { get { return "WOPlanTitle"; } }

        #endregion

        #region FK Row(s)

        /// <summary>
        /// This method returns MaxLoadReadEventsRow associated with this row. 
        /// </summary>
        public MaxLoadReadEventsRow GetMaxLoadReadEventsRow()
        {
        	// The relation name must match the one defined in the schema character for character,
        	// including the spaces around the dash.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("MaxLoadReadEvents - WOmaxLoad_Plan_Info");
            // Returns null when the relation finds no parent row; otherwise it wraps the parent
            // without checking its rowset.
            return relatedRow == null ? null : new MaxLoadReadEventsRow(relatedRow);
        }

        #endregion
    }
}
