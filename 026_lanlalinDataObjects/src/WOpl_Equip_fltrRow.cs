using System;
using C1.Data;

namespace lanlalin.DataObjects
{
    /// <summary>
    /// This class opens a typed interface to the WOpl_Equip_fltr table or view, for use in code.
    /// </summary>
    public class WOpl_Equip_fltrRow
    {
        /// <summary>
        /// The only state this wrapper holds; all field access goes through this row.
        /// </summary>
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Only Obj checks the row for null and rowset, which is why this constructor is internal.
        /// </summary>
        internal WOpl_Equip_fltrRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns <b>WOpl_Equip_fltrRow</b> if the specified <i>c1DataRow</i> is bound to the
        /// WOpl_Equip_fltr view, otherwise returns null.
        /// </summary>
        public static WOpl_Equip_fltrRow Obj(C1DataRow c1DataRow)
        {
			// Returns null for a null row or a row bound elsewhere. Keep this name in step with
			// TableName.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "WOpl_Equip_fltr"))
                return null; 
			else
                return new WOpl_Equip_fltrRow(c1DataRow);
        }

        /// <summary>
        /// Gets the underlying <b>C1DataRow</b> object which is bound to a View.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }

        /// <summary>
        /// Returns the name of the row set ("WOpl_Equip_fltr") this object is bound to.
        /// </summary>
        public static string TableName { get { return "WOpl_Equip_fltr"; } }

        #region EquipmentKey

        /// <summary>
        /// Gets/Sets the EquipmentKey field value.
        /// </summary>
        public Int32 EquipmentKey
        {
            // Position 0 must be EquipmentKey. The unboxing cast requires a stored Int32 and
            // throws InvalidCastException on any other type.
            get {return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns wether the EquipmentKey field value is null or not.
        /// </summary>
        public Boolean IsEquipmentKeyNull()
        {
            // Use this before reading EquipmentKey when nulls are possible.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets the EquipmentKey field value to dbnull.
        /// </summary>
        public void SetEquipmentKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the name ("EquipmentKey") of field.
        /// </summary>
		public static string FieldNameEquipmentKey { get { return "EquipmentKey"; } }

        #endregion

        #region EquipmentDesc

        /// <summary>
        /// Gets/Sets the EquipmentDesc field value.
        /// </summary>
        public String EquipmentDesc
        {
            // Position 1 must stay EquipmentDesc, because the cast reads whatever column sits at
            // that index.
            get {return (String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Returns wether the EquipmentDesc field value is null or not.
        /// </summary>
        public Boolean IsEquipmentDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets the EquipmentDesc field value to dbnull.
        /// </summary>
        public void SetEquipmentDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Returns the name ("EquipmentDesc") of field.
        /// </summary>
		public static string FieldNameEquipmentDesc { get { return "EquipmentDesc"; } }

        #endregion
    }
}
