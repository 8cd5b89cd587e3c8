using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in Circumstances
    public class CircumstancesRow
    {
        private C1DataRow _c1DataRow;

        internal CircumstancesRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static CircumstancesRow Obj(C1DataRow objC1DataRow)
        {
            // Null input or a row from a different rowset returns null instead of a wrapper.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "Circumstances"))
                return null;

            return new CircumstancesRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "Circumstances"; } }

		// the CircumstanceKey field
		public int CircumstanceKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in CircumstanceKey
		public bool IsCircumstanceKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the CircumstanceKey field to be null
		public void SetCircumstanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the CircumstanceKey field 
		public static string FieldNameCircumstanceKey { get { return "CircumstanceKey"; } } 

		// the CircumstanceDesc field
		public string CircumstanceDesc { 
			// A null description must be detected with IsCircumstanceDescNull, because this getter
			// does not hand back null.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in CircumstanceDesc
		public bool IsCircumstanceDescNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the CircumstanceDesc field to be null
		public void SetCircumstanceDescNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the CircumstanceDesc field 
		public static string FieldNameCircumstanceDesc { get { return "CircumstanceDesc"; } } 

		// the ActiveFlag field
		public bool ActiveFlag { 
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in ActiveFlag
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the ActiveFlag field to be null
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the ActiveFlag field 
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } } 

		// Get the list of child rows in the "Circumstances - CircumstanceScores" relation
        public CircumstanceScoresRow[] GetCircumstanceScoresRows() 
        {
            // Relation text must match the data set exactly, including spacing around the dash,
            // and stay in step with the RelationName property below.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("Circumstances - CircumstanceScores");
            int i, cnt = aRows.Length;
            // The array has exactly as many slots as there are child rows, so a circumstance with
            // no scores gives an empty array, not null.
            CircumstanceScoresRow[] rowObjs = new CircumstanceScoresRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new CircumstanceScoresRow(aRows[i]);
            }

            return rowObjs;
        }
        /// <summary>
        /// Same text as used in GetCircumstanceScoresRows; change both together.
        /// </summary>
        public static string RelationNameCircumstances___CircumstanceScores { get { return "Circumstances - CircumstanceScores"; } }


		// Get the list of child rows in the "Circumstances - SportEventCircumstances" relation
        public SportEventCircumstancesRow[] GetSportEventCircumstancesRows() 
        {
            // The relation text must stay identical to
            // RelationNameCircumstances___SportEventCircumstances.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("Circumstances - SportEventCircumstances");
            int i, cnt = aRows.Length;
            // An empty array, never null, results when there are no child rows.
            SportEventCircumstancesRow[] rowObjs = new SportEventCircumstancesRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new SportEventCircumstancesRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameCircumstances___SportEventCircumstances { get { return "Circumstances - SportEventCircumstances"; } }

    }
}
