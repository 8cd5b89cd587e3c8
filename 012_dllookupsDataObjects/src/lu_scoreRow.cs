/*
 * Wraps a row of the lu_score rowset in typed members over a C1 data row. Obj returns a wrapper
 * only when the rowset name is lu_score. The two properties read and write fields 0 and 1 by
 * position, each with a null test and a null setter on the same index. No relation lookups exist,
 * and only the row reference is kept.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class lu_scoreRow
    {
        /// <summary>
        /// Keeps the row as given without checking its rowset; outside callers use Obj.
        /// </summary>
        internal lu_scoreRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static lu_scoreRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'lu_score'
            return dataRow != null && dataRow.CheckFullRowsetName("", "lu_score") ? new lu_scoreRow(dataRow) : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Returns the row both typed properties work on.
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
            get { return "lu_score"; }
        }

        //     =============================================================================
        // Column: dbo.lu_score.ScoreKey 
        //     =============================================================================
        public int ScoreKey
        {
            // Index 0 is unboxed to int and fails on null or a non-int value; check IsScoreKeyNull
            // first where the field may be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int and stores it in field 0; no range check limits the score key.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsScoreKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetScoreKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameScoreKey
        {
            get { return "ScoreKey"; }
        }

        //     =============================================================================
        // Column: dbo.lu_score.ScoreDesc 
        //     =============================================================================
        public string ScoreDesc
        {
            // Index 1 is read as the score description string.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsScoreDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetScoreDescNull()
        {
            // Nulls field 1 only, leaving the key unchanged.
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameScoreDesc
        {
            // Column name text for the field read at index 1.
            get { return "ScoreDesc"; }
        }
    }
}
