/*
 * Wraps one ReadingTypes row: a key, a description, an active flag and a class key at ordinals 0
 * to 3. Each column is read and written through the held C1DataRow and has a null test, a null
 * setter and a name constant. GetReadingClassesRow climbs to the parent class, and
 * GetReadingTypeUOMRows collects the unit rows below, the same rows whose GetReadingTypesRow leads
 * back here.
 */
namespace dl_readingtypes.DataObjects
{
    public class ReadingTypesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ReadingTypesRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static ReadingTypesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or one from another rowset. This is the checked entry
            // point, since the constructor is internal.
            return c1DataRow != null && c1DataRow.CheckFullRowsetName("", "ReadingTypes") ? new ReadingTypesRow(c1DataRow) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ReadingTypes"; } }


        public int ReadingTypeKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsReadingTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetReadingTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameReadingTypeKey
        {
            get
            {
                return "ReadingTypeKey";
            }
        }

        public string ReadingTypeDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsReadingTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetReadingTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameReadingTypeDesc
        {
            get
            {
                return "ReadingTypeDesc";
            }
        }

        /// <summary>
        /// Ordinal 2. This property is named ReadingTypeActiveFlag, unlike the ActiveFlag name in
        /// the other wrappers, and the (bool) unbox needs a boxed Boolean.
        /// </summary>
        public bool ReadingTypeActiveFlag
        {
            get
            {
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsReadingTypeActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetReadingTypeActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameReadingTypeActiveFlag
        {
            get
            {
                return "ReadingTypeActiveFlag";
            }
        }

        /// <summary>
        /// Ordinal 3. The parent lookup in GetReadingClassesRow goes through the relation name, not
        /// through this property.
        /// </summary>
        public int ReadingClassKey
        {
            get
            {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsReadingClassKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetReadingClassKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameReadingClassKey
        {
            get
            {
                return "ReadingClassKey";
            }
        }

        public ReadingClassesRow GetReadingClassesRow()
        {
            // Returns null when no ReadingClasses parent is linked. The parent is wrapped without
            // the rowset check that Obj applies.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingClasses - ReadingTypes");
            return parentRow == null ? null : new ReadingClassesRow(parentRow);
        }

        public ReadingTypeUOMRow[] GetReadingTypeUOMRows()
        {
            // This string must stay identical to the relation string
            // ReadingTypeUOMRow.GetReadingTypesRow passes to GetParentRow, and to the RelationName
            // constant below.
            C1.Data.C1DataRow[] __childRows = _c1DataRow.GetChildRows("ReadingTypes - ReadingTypeUOM");
            int __childRowCount = __childRows.Length;
            // Creates one wrapper per child in the order returned. Each call allocates new
            // wrappers, so a held array does not reflect later changes to the children.
            var rows = new ReadingTypeUOMRow[__childRowCount];

            for (int __i = 0; __i < __childRowCount; __i++)
                rows[__i] = new ReadingTypeUOMRow(__childRows[__i]);

            return rows;
        }

        /// <summary>
        /// Exposes the relation name so callers can use it without retyping the literal.
        /// </summary>
        public static string RelationNameReadingTypes___ReadingTypeUOM
        {
            get
            {
                return "ReadingTypes - ReadingTypeUOM";
            }
        }
    }
}
