using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_recup_setup {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class RecupTypeRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal RecupTypeRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static RecupTypeRow Obj(C1DataRow sourceDataRow){
			// Returns null for a null row or a row from another rowset in ds_recup_setup.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_recup_setup", "RecupType")) ? null : new RecupTypeRow(sourceDataRow);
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
						 return "RecupType";
				}
		}


		#region RecupTypeKey property

		///<summary>Get or set column value</summary>
		public int RecupTypeKey {
			get{
				// Keys are read by position. Column 0 must remain RecupTypeKey.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupTypeKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupTypeKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupTypeKey{
			get{
						 return "RecupTypeKey";
				}
		}

		#endregion

		#region RecupTypeDesc property

		///<summary>Get or set column value</summary>
		public string RecupTypeDesc {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupTypeDescNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupTypeDescNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupTypeDesc{
			get{
						 return "RecupTypeDesc";
				}
		}

		#endregion

		#region ActiveFlag property

		///<summary>Get or set column value</summary>
		public bool ActiveFlag {
			get{
				// Unboxing to bool needs a real boolean. Test IsActiveFlagNull before reading when
				// the flag may be unset.
				return (bool)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsActiveFlagNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetActiveFlagNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameActiveFlag{
			get{
						 return "ActiveFlag";
				}
		}

		#endregion

		#region Child row accesors

		///<summary>Return RecupTypeScoresRow rows related to this row</summary>
		public RecupTypeScoresRow[] GetRecupTypeScoresRows() {
			// This relation name must equal RelationNameRecupType___RecupTypeScores and the name
			// used by RecupTypeScoresRow.GetRecupTypeRow.
			C1DataRow[] nativeDataRows = _c1DataRow.GetChildRows("RecupType - RecupTypeScores");
			int cnt = nativeDataRows.Length;
			// With no children the result is an empty array, never null, so callers can loop
			// without a null check.
			RecupTypeScoresRow[] returnRows = new RecupTypeScoresRow[cnt];
			for (int i = 0; i < cnt; i++){
				// Wrappers keep the order of the native rows. For example, three children give
				// indexes 0, 1 and 2 in that same order.
				returnRows[i] = new RecupTypeScoresRow(nativeDataRows[i]);
			}
			return returnRows;
		}

		///<summary>Returns related RecupTypeScoresRow rows by using relation named RecupType - RecupTypeScores</summary>
		public static System.String RelationNameRecupType___RecupTypeScores {
			get {
				// Kept as a constant so callers can name the relation without repeating the
				// literal.
				return "RecupType - RecupTypeScores";
			}
		}
		#endregion
	}
}
