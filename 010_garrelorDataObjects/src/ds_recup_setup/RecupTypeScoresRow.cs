using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_recup_setup {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class RecupTypeScoresRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal RecupTypeScoresRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static RecupTypeScoresRow Obj(C1DataRow sourceDataRow){
			// Returns null unless the row comes from the RecupTypeScores rowset.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_recup_setup", "RecupTypeScores")) ? null : new RecupTypeScoresRow(sourceDataRow);
			}

		///<summary>Return underlying data row</summary>
		public C1DataRow Row{
			get{
					return _c1DataRow;
			}
		}

		///<summary>String representing view name used to access this table from stored procedures</summary>
		public static string TableViewName{
			get{
						 return "RecupTypeScores";
				}
		}


		#region RecupTypeScoreKey property

		///<summary>Get or set column value</summary>
		public int RecupTypeScoreKey {
			get{
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupTypeScoreKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupTypeScoreKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupTypeScoreKey{
			get{
						 return "RecupTypeScoreKey";
				}
		}

		#endregion

		#region RecupTypeKey property

		///<summary>Get or set column value</summary>
		public int RecupTypeKey {
			get{
				// Column 1 holds the key used to link this row to its RecupType parent.
				return (int)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupTypeKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupTypeKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupTypeKey{
			get{
						 return "RecupTypeKey";
				}
		}

		#endregion

		#region ScoreKey property

		///<summary>Get or set column value</summary>
		public int ScoreKey {
			get{
				// The int cast fails if the column is empty and not checked with IsScoreKeyNull
				// first.
				return (int)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsScoreKeyNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetScoreKeyNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameScoreKey{
			get{
						 return "ScoreKey";
				}
		}

		#endregion

		#region ActiveFlag property

		///<summary>Get or set column value</summary>
		public bool ActiveFlag {
			get{
				// Unboxing to bool requires a stored boolean. Check IsActiveFlagNull first.
				return (bool)(_c1DataRow.GetFieldValueNotNull(3));
				}
				set{
					_c1DataRow.SetFieldValue(3, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsActiveFlagNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetActiveFlagNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameActiveFlag{
			get{
						 return "ActiveFlag";
				}
		}

		#endregion

		#region RecupTypeScoreDesc property

		///<summary>Get or set column value</summary>
		public string RecupTypeScoreDesc {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
				}
				set{
					_c1DataRow.SetFieldValue(4, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupTypeScoreDescNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupTypeScoreDescNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupTypeScoreDesc{
			get{
						 return "RecupTypeScoreDesc";
				}
		}

		#endregion

		#region DefaultFlag property

		///<summary>Get or set column value</summary>
		public bool DefaultFlag {
			get{
				// The bool cast needs a stored boolean. Nothing here limits how many rows per type
				// have this flag set.
				return (bool)(_c1DataRow.GetFieldValueNotNull(5));
				}
				set{
					_c1DataRow.SetFieldValue(5, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsDefaultFlagNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetDefaultFlagNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameDefaultFlag{
			get{
						 return "DefaultFlag";
				}
		}

		#endregion

		#region Parent row accesors
		///<summary>Return parent RecupTypeRow</summary>
		public RecupTypeRow GetRecupTypeRow() {
			// The relation name must match the one in RecupTypeRow, or the parent lookup returns
			// nothing.
			C1DataRow nativeDataRow = _c1DataRow.GetParentRow("RecupType - RecupTypeScores");
			// Returns null when the row has no parent type.
			return (null == nativeDataRow) ? null : new RecupTypeRow(nativeDataRow);
		}
		#endregion
	}
}
