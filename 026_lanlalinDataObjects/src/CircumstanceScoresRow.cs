using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in CircumstanceScores
    public class CircumstanceScoresRow
    {
        private C1DataRow _c1DataRow;

        internal CircumstanceScoresRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static CircumstanceScoresRow Obj(C1DataRow objC1DataRow)
        {
            // Null or a row from another rowset returns null, so callers must check before use.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "CircumstanceScores"))
                return null;

            return new CircumstanceScoresRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "CircumstanceScores"; } }

		// the CircumstanceScoreKey field
		public int CircumstanceScoreKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in CircumstanceScoreKey
		public bool IsCircumstanceScoreKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the CircumstanceScoreKey field to be null
		public void SetCircumstanceScoreKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the CircumstanceScoreKey field 
		public static string FieldNameCircumstanceScoreKey { get { return "CircumstanceScoreKey"; } } 

		// the CircumstanceKey field
		public int CircumstanceKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in CircumstanceKey
		public bool IsCircumstanceKeyNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the CircumstanceKey field to be null
		public void SetCircumstanceKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the CircumstanceKey field 
		public static string FieldNameCircumstanceKey { get { return "CircumstanceKey"; } } 

		// the ScoreKey field
		public int ScoreKey { 
			// ScoreKey sits at ordinal 2 here, unlike ordinal 0 in Circum_ScoreRow; the ordinals
			// belong to each table's own column order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in ScoreKey
		public bool IsScoreKeyNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the ScoreKey field to be null
		public void SetScoreKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the ScoreKey field 
		public static string FieldNameScoreKey { get { return "ScoreKey"; } } 

		// the CircumstanceScoreDesc field
		public string CircumstanceScoreDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(3);} 
			set { _c1DataRow.SetFieldValue(3, value); } 
		}
		// Test for null value in CircumstanceScoreDesc
		public bool IsCircumstanceScoreDescNull() {return _c1DataRow.IsFieldValueNull(3);} 
		// Set the CircumstanceScoreDesc field to be null
		public void SetCircumstanceScoreDescNull() { _c1DataRow.SetFieldValueNull(3); }

		// the column name for the CircumstanceScoreDesc field 
		public static string FieldNameCircumstanceScoreDesc { get { return "CircumstanceScoreDesc"; } } 

		// the DefaultFlag field
		public bool DefaultFlag { 
			// DefaultFlag and ActiveFlag are separate columns at ordinals 4 and 5; setting one
			// leaves the other untouched.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4);} 
			set { _c1DataRow.SetFieldValue(4, value); } 
		}
		// Test for null value in DefaultFlag
		public bool IsDefaultFlagNull() {return _c1DataRow.IsFieldValueNull(4);} 
		// Set the DefaultFlag field to be null
		public void SetDefaultFlagNull() { _c1DataRow.SetFieldValueNull(4); }

		// the column name for the DefaultFlag field 
		public static string FieldNameDefaultFlag { get { return "DefaultFlag"; } } 

		// the ActiveFlag field
		public bool ActiveFlag { 
			get { return (bool)_c1DataRow.GetFieldValueNotNull(5);} 
			set { _c1DataRow.SetFieldValue(5, value); } 
		}
		// Test for null value in ActiveFlag
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(5);} 
		// Set the ActiveFlag field to be null
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(5); }

		// the column name for the ActiveFlag field 
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } } 

		// the RangeFrom field
		public float RangeFrom { 
			// RangeFrom and RangeTo are floats; casting a stored double or decimal to float fails
			// at run time, so the column type must match.
			get { return (float)_c1DataRow.GetFieldValueNotNull(6);} 
			set { _c1DataRow.SetFieldValue(6, value); } 
		}
		// Test for null value in RangeFrom
		public bool IsRangeFromNull() {return _c1DataRow.IsFieldValueNull(6);} 
		// Set the RangeFrom field to be null
		public void SetRangeFromNull() { _c1DataRow.SetFieldValueNull(6); }

		// the column name for the RangeFrom field 
		public static string FieldNameRangeFrom { get { return "RangeFrom"; } } 

		// the RangeTo field
		public float RangeTo { 
			// Nothing here checks that RangeTo is at least RangeFrom; for example 5.0 and 2.5 are
			// both stored as given.
			get { return (float)_c1DataRow.GetFieldValueNotNull(7);} 
			set { _c1DataRow.SetFieldValue(7, value); } 
		}
		// Test for null value in RangeTo
		public bool IsRangeToNull() {return _c1DataRow.IsFieldValueNull(7);} 
		// Set the RangeTo field to be null
		public void SetRangeToNull() { _c1DataRow.SetFieldValueNull(7); }

		// the column name for the RangeTo field 
		public static string FieldNameRangeTo { get { return "RangeTo"; } } 

		// Get the parent row in the "Circumstances - CircumstanceScores" relation
        public CircumstancesRow GetCircumstancesRow() 
        {
            // This is the same relation the parent walks downward, seen from the child side; the
            // names must match exactly.
            C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Circumstances - CircumstanceScores");
            // A score whose circumstance has no matching parent row yields null.
            return (aRow==null) ? null : new CircumstancesRow(aRow);
        }

		// Get the list of child rows in the "CircumstanceScores - SportEventCircumstanceScores" relation
        public SportEventCircumstanceScoresRow[] GetSportEventCircumstanceScoresRows() 
        {
            // Relation text must stay identical to the RelationName property declared after this
            // method.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("CircumstanceScores - SportEventCircumstanceScores");
            int i, cnt = aRows.Length;
            // Sized to the child count, so no children gives a zero-length array.
            SportEventCircumstanceScoresRow[] rowObjs = new SportEventCircumstanceScoresRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new SportEventCircumstanceScoresRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameCircumstanceScores___SportEventCircumstanceScores { get { return "CircumstanceScores - SportEventCircumstanceScores"; } }


    }
}
