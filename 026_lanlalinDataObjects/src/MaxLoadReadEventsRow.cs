/*
 * Wraps one C1DataRow from the MaxLoadReadEvents rowset and exposes its six columns as typed
 * properties, each read and written by column position through the wrapped row. Instances come
 * from Obj, which checks the rowset name, or from another row class's relation lookup. The wrapper
 * keeps no state beyond the row reference, so every set goes straight to the underlying row. The
 * relation methods walk from this row to child rows in three rowsets and to parent rows in two,
 * wrapping each result in its own row class.
 */
namespace lanlalin.DataObjects
{

	using System;


	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class MaxLoadReadEventsRow
	{
		/// <summary>
		/// The only state; every property and lookup goes through this reference, so two wrappers
		/// over the same C1DataRow see each other's changes at once.
		/// </summary>
		private C1.Data.C1DataRow _dataRow;
		
		/// <summary>
		/// Does not check which rowset dr belongs to; code outside this assembly must go through
		/// Obj, which does.
		/// </summary>
		internal MaxLoadReadEventsRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static MaxLoadReadEventsRow Obj( C1.Data.C1DataRow dr )
		{
			// Gives null both for a null row and for a row whose rowset name does not match, so a
			// non-null result means the name check passed.
			return dr == null || !dr.CheckFullRowsetName("", "MaxLoadReadEvents") ? null : new MaxLoadReadEventsRow( dr );
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _dataRow;
			}
		}
		
		public static string TableName
		{
			get
			{
				return "MaxLoadReadEvents";
			}
		}
		
		public int MaxLoadReadEventKey
		{
			get
			{
				// Column 0 is addressed by position, not by the name in
				// FieldNameMaxLoadReadEventKey, so these indexes must follow the rowset's column
				// order; the unboxing cast also requires a boxed int in that column.
				return (int)_dataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_dataRow.SetFieldValue(0, value);
			}
		}
		
		/// <summary>
		/// Call this before reading MaxLoadReadEventKey when the column may be null, because an int
		/// property has no way to return null.
		/// </summary>
		public bool IsMaxLoadReadEventKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetMaxLoadReadEventKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMaxLoadReadEventKey
		{
			get
			{
				return "MaxLoadReadEventKey";
			}
		}
		
		public int TestgroupSubjectKey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_dataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsTestgroupSubjectKeyNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetTestgroupSubjectKeyNull()
		{
			_dataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameTestgroupSubjectKey
		{
			get
			{
				return "TestgroupSubjectKey";
			}
		}
		
		public bool ActiveFlag
		{
			get
			{
				return (bool)_dataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_dataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull()
		{
			return _dataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull()
		{
			_dataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		
		public System.DateTime ReadingDate
		{
			get
			{
				// The unboxing cast needs a boxed DateTime in column 3; any other stored type
				// makes the getter throw InvalidCastException.
				return (System.DateTime)_dataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_dataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsReadingDateNull()
		{
			return _dataRow.IsFieldValueNull(3);
		}
		
		public void SetReadingDateNull()
		{
			_dataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameReadingDate
		{
			get
			{
				return "ReadingDate";
			}
		}
		
		public string Notes
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_dataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsNotesNull()
		{
			return _dataRow.IsFieldValueNull(4);
		}
		
		public void SetNotesNull()
		{
			_dataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}
		
		public int WOPlankey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_dataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsWOPlankeyNull()
		{
			return _dataRow.IsFieldValueNull(5);
		}
		
		public void SetWOPlankeyNull()
		{
			_dataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameWOPlankey
		{
			get
			{
				return "WOPlankey";
			}
		}
		public MaxloadExercisesRow[] GetMaxloadExercisesRows()
		{
			// Looks children up by the relation name returned below, so that string must match the
			// relation defined for the rowsets; children are wrapped in the order returned, so
			// three children give a three-element array and none give an empty array rather than
			// null.
			C1.Data.C1DataRow[] rows = this._dataRow.GetChildRows( RelationNameMaxLoadReadEvents___MaxloadExercises );
			int nCount = rows.Length;
			MaxloadExercisesRow[] strongRows = new MaxloadExercisesRow[nCount];
			for( int i = 0; i < nCount; i++ )
			{
				strongRows[i] = new MaxloadExercisesRow( rows[i] );
			}
			return strongRows;
		}
		public static string RelationNameMaxLoadReadEvents___MaxloadExercises
		{
			get
			{
				return "MaxLoadReadEvents - MaxloadExercises";
			}
		}
		public WOmaxLoad_EquipExerRow[] GetWOmaxLoad_EquipExerRows()
		{
			C1.Data.C1DataRow[] rows = this._dataRow.GetChildRows( RelationNameMaxLoadReadEvents___WOmaxLoad_EquipExer );
			int nCount = rows.Length;
			WOmaxLoad_EquipExerRow[] strongRows = new WOmaxLoad_EquipExerRow[nCount];
			for( int i = 0; i < nCount; i++ )
			{
				strongRows[i] = new WOmaxLoad_EquipExerRow( rows[i] );
			}
			return strongRows;
		}
		public static string RelationNameMaxLoadReadEvents___WOmaxLoad_EquipExer
		{
			get
			{
				return "MaxLoadReadEvents - WOmaxLoad_EquipExer";
			}
		}
		public WOmaxLoad_Plan_InfoRow[] GetWOmaxLoad_Plan_InfoRows()
		{
			C1.Data.C1DataRow[] rows = this._dataRow.GetChildRows( RelationNameMaxLoadReadEvents___WOmaxLoad_Plan_Info );
			int nCount = rows.Length;
			WOmaxLoad_Plan_InfoRow[] strongRows = new WOmaxLoad_Plan_InfoRow[nCount];
			for( int i = 0; i < nCount; i++ )
			{
				strongRows[i] = new WOmaxLoad_Plan_InfoRow( rows[i] );
			}
			return strongRows;
		}
		public static string RelationNameMaxLoadReadEvents___WOmaxLoad_Plan_Info
		{
			get
			{
				return "MaxLoadReadEvents - WOmaxLoad_Plan_Info";
			}
		}
		public WOmaxLoad_Athlete_InfoRow GetWOmaxLoad_Athlete_InfoRow()
		{
			// Uses a literal relation name instead of a property, and returns null when no parent
			// row is found rather than wrapping a null row.
			C1.Data.C1DataRow row = this._dataRow.GetParentRow( "WOmaxLoad_Athlete_Info - MaxLoadReadEvents" );
			return row!=null? new WOmaxLoad_Athlete_InfoRow( row ): null;
		}
		public WOPlansRow GetWOPlansRow()
		{
			C1.Data.C1DataRow row = this._dataRow.GetParentRow( "WOPlans - MaxLoadReadEvents" );
			return row!=null? new WOPlansRow( row ): null;
		}
	}
}
