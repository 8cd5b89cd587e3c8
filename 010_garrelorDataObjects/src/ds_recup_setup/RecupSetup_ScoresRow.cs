using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_recup_setup {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class RecupSetup_ScoresRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal RecupSetup_ScoresRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static RecupSetup_ScoresRow Obj(C1DataRow sourceDataRow){
			// Returns null for a null row or one not in RecupSetup_Scores.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_recup_setup", "RecupSetup_Scores")) ? null : new RecupSetup_ScoresRow(sourceDataRow);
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
						 return "RecupSetup_Scores";
				}
		}


		#region ScoreKey property

		///<summary>Get or set column value</summary>
		public int ScoreKey {
			get{
				// Column order is fixed: 0 is the key, 1 is the description.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsScoreKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetScoreKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameScoreKey{
			get{
						 return "ScoreKey";
				}
		}

		#endregion

		#region ScoreDesc property

		///<summary>Get or set column value</summary>
		public string ScoreDesc {
			get{
				// Check IsScoreDescNull first when the description may be empty.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsScoreDescNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetScoreDescNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameScoreDesc{
			get{
						 return "ScoreDesc";
				}
		}

		#endregion

	}
}
