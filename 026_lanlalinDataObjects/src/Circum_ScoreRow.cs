using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in Circum_Score
    public class Circum_ScoreRow
    {
        private C1DataRow _c1DataRow;

        internal Circum_ScoreRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static Circum_ScoreRow Obj(C1DataRow objC1DataRow)
        {
            // Null or a row from another rowset gives null, so only genuine Circum_Score rows get
            // wrapped.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "Circum_Score"))
                return null;

            return new Circum_ScoreRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "Circum_Score"; } }

		// the ScoreKey field
		public int ScoreKey { 
			// Ordinal 0 is tied to the column order; check IsScoreKeyNull before reading if the
			// key can be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in ScoreKey
		public bool IsScoreKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the ScoreKey field to be null
		public void SetScoreKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the ScoreKey field 
		public static string FieldNameScoreKey { get { return "ScoreKey"; } } 

		// the ScoreDesc field
		public string ScoreDesc { 
			// A null description is not returned as null here; use IsScoreDescNull to test for it
			// first.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in ScoreDesc
		public bool IsScoreDescNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the ScoreDesc field to be null
		public void SetScoreDescNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the ScoreDesc field 
		public static string FieldNameScoreDesc { get { return "ScoreDesc"; } } 
    }
}
