using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_Intensities table or view, for use in code.
    /// </summary>
    public class WOpl_IntensitiesRow
    {
        /// <summary>
        /// The only state this wrapper holds; all accessors go through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// The constructor is unchecked; Obj performs the null and rowset checks.
        /// </summary>
        internal WOpl_IntensitiesRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_IntensitiesRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_Intensities view, otherwise returns null.
        /// </summary>
        public static WOpl_IntensitiesRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row from another rowset, and this name must equal
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_Intensities"))
                return null; 
			else
                return new WOpl_IntensitiesRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_Intensities") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_Intensities"; } }

        #region IntensityKey

        /// <summary>
        /// Gets/Sets the IntensityKey field value.
        /// </summary>
        public Int32 IntensityKey
        {
            // Position 0 must be IntensityKey. The unboxing cast requires a stored Int32.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the IntensityKey field value is null or not.
        /// </summary>
        public Boolean IsIntensityKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the IntensityKey field value to dbnull.
        /// </summary>
        public void SetIntensityKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("IntensityKey") of field.
        /// </summary>
		public static string FieldNameIntensityKey { get { return "IntensityKey"; } }

        #endregion

        #region Intensity

        /// <summary>
        /// Gets/Sets the Intensity field value.
        /// </summary>
        public String Intensity
        {
            // Position 1 must stay the Intensity text column.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the Intensity field value is null or not.
        /// </summary>
        public Boolean IsIntensityNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the Intensity field value to dbnull.
        /// </summary>
        public void SetIntensityNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("Intensity") of field.
        /// </summary>
		public static string FieldNameIntensity { get { return "Intensity"; } }

        #endregion

        #region SeqNo

        /// <summary>
        /// Gets/Sets the SeqNo field value.
        /// </summary>
        public Int16 SeqNo
        {
            // The cast needs a boxed Int16; a stored Int32 throws InvalidCastException even when
            // its value is small, such as 3.
            get {return (Int16)_c1DataRow.GetFieldValueNotNull(2); }
            // The setter takes an Int16, so values are limited to -32768..32767 and callers
            // holding an int must cast it, for example (Int16)5.
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Returns wether the SeqNo field value is null or not.
        /// </summary>
        public Boolean IsSeqNoNull()
        {
            // Check this before reading SeqNo when it may be null.
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets the SeqNo field value to dbnull.
        /// </summary>
        public void SetSeqNoNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Returns the name ("SeqNo") of field.
        /// </summary>
		public static string FieldNameSeqNo { get { return "SeqNo"; } }

        #endregion

    }
}
