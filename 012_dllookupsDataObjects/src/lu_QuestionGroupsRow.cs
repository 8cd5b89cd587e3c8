/*
 * Wraps a row of the lu_QuestionGroups rowset in typed members over a C1 data row. Obj returns the
 * wrapper only when the rowset name matches. The two properties read and write fields 0 and 1 by
 * position, each with a null test and a null setter on the same index. There are no relation
 * lookups, and nothing is held beyond the row reference.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class lu_QuestionGroupsRow
    {
        /// <summary>
        /// Stores the row unchecked; callers outside the assembly get instances from Obj.
        /// </summary>
        internal lu_QuestionGroupsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static lu_QuestionGroupsRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'lu_QuestionGroups'
            return dataRow != null && dataRow.CheckFullRowsetName("", "lu_QuestionGroups")
                       ? new lu_QuestionGroupsRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Exposes the row all members read and write.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        //     =============================================================================
        // Class methods
        //     =============================================================================

        //     %%------------------------------------------------------------------------------

        public static string TableName
        {
            get { return "lu_QuestionGroups"; }
        }

        //     =============================================================================
        // Column: dbo.lu_QuestionGroups.QuestionGroupKey 
        //     =============================================================================
        public int QuestionGroupKey
        {
            // Field 0 is unboxed to int and fails on a null or non-int value; check
            // IsQuestionGroupKeyNull first when needed.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int into field 0 with no check for duplicate keys.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsQuestionGroupKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetQuestionGroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameQuestionGroupKey
        {
            get { return "QuestionGroupKey"; }
        }

        //     =============================================================================
        // Column: dbo.lu_QuestionGroups.QuestionGroupDesc 
        //     =============================================================================
        public string QuestionGroupDesc
        {
            // Index 1 is read as the group description string.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            // Writes the given string to field 1 unchanged.
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsQuestionGroupDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetQuestionGroupDescNull()
        {
            // Nulls field 1 only, leaving the key in place.
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameQuestionGroupDesc
        {
            // Column name text matching the field read at index 1.
            get { return "QuestionGroupDesc"; }
        }
    }
}
