using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_Pattern table or view, for use in code.
    /// </summary>
    public class WOpl_PatternRow
    {
        /// <summary>
        /// The only state this wrapper holds; every field is read through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Unchecked constructor; callers outside the assembly use Obj.
        /// </summary>
        internal WOpl_PatternRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_PatternRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_Pattern view, otherwise returns null.
        /// </summary>
        public static WOpl_PatternRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row bound to another rowset. This name must match
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_Pattern"))
                return null; 
			else
                return new WOpl_PatternRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_Pattern") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_Pattern"; } }

        #region WeekPatternKey

        /// <summary>
        /// Gets/Sets the WeekPatternKey field value.
        /// </summary>
        public Int32 WeekPatternKey
        {
            // Positions 0 to 6 follow the view's column order; adding or removing a column shifts
            // every later index here.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the WeekPatternKey field value is null or not.
        /// </summary>
        public Boolean IsWeekPatternKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the WeekPatternKey field value to dbnull.
        /// </summary>
        public void SetWeekPatternKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("WeekPatternKey") of field.
        /// </summary>
		public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; } }

        #endregion

        #region WOPlankey

        /// <summary>
        /// Gets/Sets the WOPlankey field value.
        /// </summary>
        public Int32 WOPlankey
        {
            // Position 1 holds WOPlankey, a plain Int32; the unboxing cast throws
            // InvalidCastException on any other stored type.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the WOPlankey field value is null or not.
        /// </summary>
        public Boolean IsWOPlankeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the WOPlankey field value to dbnull.
        /// </summary>
        public void SetWOPlankeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("WOPlankey") of field.
        /// </summary>
		public static string FieldNameWOPlankey { get { return "WOPlankey"; } }

        #endregion

        #region WeekFrequencyKey

        /// <summary>
        /// Gets/Sets the WeekFrequencyKey field value.
        /// </summary>
        public Int32 WeekFrequencyKey
        {
            // Position 2 must stay WeekFrequencyKey.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Returns wether the WeekFrequencyKey field value is null or not.
        /// </summary>
        public Boolean IsWeekFrequencyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets the WeekFrequencyKey field value to dbnull.
        /// </summary>
        public void SetWeekFrequencyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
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
            // Position 3 holds the frequency description text.
            get {return (String)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Returns wether the WeekFrequencyDesc field value is null or not.
        /// </summary>
        public Boolean IsWeekFrequencyDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets the WeekFrequencyDesc field value to dbnull.
        /// </summary>
        public void SetWeekFrequencyDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Returns the name ("WeekFrequencyDesc") of field.
        /// </summary>
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }

        #endregion

        #region WeekDayDesc

        /// <summary>
        /// Gets/Sets the WeekDayDesc field value.
        /// </summary>
        public String WeekDayDesc
        {
            // Position 4 holds WeekDayDesc.
            get {return (String)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Returns wether the WeekDayDesc field value is null or not.
        /// </summary>
        public Boolean IsWeekDayDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets the WeekDayDesc field value to dbnull.
        /// </summary>
        public void SetWeekDayDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Returns the name ("WeekDayDesc") of field.
        /// </summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }

        #endregion

        #region WeekDesc

        /// <summary>
        /// Gets/Sets the WeekDesc field value.
        /// </summary>
        public String WeekDesc
        {
            // Position 5 holds WeekDesc.
            get {return (String)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        /// <summary>
        /// Returns wether the WeekDesc field value is null or not.
        /// </summary>
        public Boolean IsWeekDescNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Sets the WeekDesc field value to dbnull.
        /// </summary>
        public void SetWeekDescNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Returns the name ("WeekDesc") of field.
        /// </summary>
		public static string FieldNameWeekDesc { get { return "WeekDesc"; } }

        #endregion

        #region Pattern Desc

        /// <summary>
        /// Gets/Sets the Pattern Desc field value.
        /// </summary>
        public String Pattern_Desc
        {
            // The column name contains a space; FieldNamePattern_Desc returns the real name and
            // the property uses an underscore.
            get {return (String)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        /// <summary>
        /// Returns wether the Pattern Desc field value is null or not.
        /// </summary>
        public Boolean IsPattern_DescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Sets the Pattern Desc field value to dbnull.
        /// </summary>
        public void SetPattern_DescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// Returns the name ("Pattern Desc") of field.
        /// </summary>
		public static string FieldNamePattern_Desc { get { return "Pattern Desc"; } }

        #endregion

        #region FK Row(s)

        /// <summary>
        /// This method returns WOPlansRow associated with this row. 
        /// </summary>
        public WOPlansRow GetWOPlansRow()
        {
        	// The relation name must match the schema exactly, spaces around the dash included.
        	C1DataRow relatedRow = _c1DataRow.GetParentRow("WOPlans - WOpl_Pattern");
            // Returns null when no parent exists; otherwise it wraps the parent without checking
            // its rowset.
            return relatedRow == null ? null : new WOPlansRow(relatedRow);
        }

        #endregion
    }
}
