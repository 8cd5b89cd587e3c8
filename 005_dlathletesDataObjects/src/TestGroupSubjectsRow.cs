using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'TestGroupSubjects' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class TestGroupSubjectsRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// All reads and writes go through this row reference.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		internal TestGroupSubjectsRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static TestGroupSubjectsRow Obj(C1.Data.C1DataRow row)
		{
			// Only rows of "TestGroupSubjects" are wrapped; any other row or null gives null.
			if ((row == null) || (!row.CheckFullRowsetName("", "TestGroupSubjects")))
				return null;
			else
				return new TestGroupSubjectsRow(row);
		}
		#endregion
		#region Access To Underlying DataRow ......................................

		/// <summary>
		/// This property gives you access to the underlying data row.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		#endregion
		#region TableName

		/// <summary>
		/// Name of the underlying data table
		/// </summary>
		public static string TableName
		{
			get {return "TestGroupSubjects";}
		}
		#endregion
		#region TestGroupSubjectKey:Int32(0:10) ...................................

		/// <summary>
		/// Typed accessor for DataRow field: 'TestGroupSubjectKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 TestGroupSubjectKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'TestGroupSubjectKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'TestGroupSubjectKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'TestGroupSubjectKey'
		/// </summary>
		public static string FieldNameTestGroupSubjectKey {get {return "TestGroupSubjectKey";}}
		#endregion
		#region ActiveFlag:Boolean(1:5) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'ActiveFlag', Type: 'Boolean', Offset: '1'.
		/// </summary>
		public Boolean ActiveFlag
		{
			get
			{
				// In this table ActiveFlag sits at offset 1, not 3 as in the plan tables. Each
				// class's offsets follow its own column order.
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'ActiveFlag' Type: 'Boolean', Offset: '1'.
		/// </summary>
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets DataRow field to null: 'ActiveFlag' Type: 'Boolean', Offset: '1'.
		/// </summary>
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the field name: 'ActiveFlag'
		/// </summary>
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}
		#endregion
		#region StudyTestGroupKey:Int32(2:10) .....................................

		/// <summary>
		/// Typed accessor for DataRow field: 'StudyTestGroupKey', Type: 'Int32', Offset: '2'.
		/// </summary>
		public Int32 StudyTestGroupKey
		{
			get
			{
				// StudyTestGroupKey and StudyKey are held separately as Int32 values. No code here
				// keeps them consistent with each other.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'StudyTestGroupKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'StudyTestGroupKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'StudyTestGroupKey'
		/// </summary>
		public static string FieldNameStudyTestGroupKey {get {return "StudyTestGroupKey";}}
		#endregion
		#region AthleteKey:Int32(3:10) ............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteKey', Type: 'Int32', Offset: '3'.
		/// </summary>
		public Int32 AthleteKey
		{
			get
			{
				// AthleteKey is at offset 3 in this table. GetAthletesRow depends on it through
				// the relation.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteKey' Type: 'Int32', Offset: '3'.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteKey' Type: 'Int32', Offset: '3'.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the field name: 'AthleteKey'
		/// </summary>
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		#endregion
		#region StartDate:DateTime(4:8) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'StartDate', Type: 'DateTime', Offset: '4'.
		/// </summary>
		public DateTime StartDate
		{
			get
			{
				// Test IsStartDateNull first; a DateTime getter cannot report a missing date.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'StartDate' Type: 'DateTime', Offset: '4'.
		/// </summary>
		public bool IsStartDateNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets DataRow field to null: 'StartDate' Type: 'DateTime', Offset: '4'.
		/// </summary>
		public void SetStartDateNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the field name: 'StartDate'
		/// </summary>
		public static string FieldNameStartDate {get {return "StartDate";}}
		#endregion
		#region StudyKey:Int32(5:10) ..............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'StudyKey', Type: 'Int32', Offset: '5'.
		/// </summary>
		public Int32 StudyKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'StudyKey' Type: 'Int32', Offset: '5'.
		/// </summary>
		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets DataRow field to null: 'StudyKey' Type: 'Int32', Offset: '5'.
		/// </summary>
		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the field name: 'StudyKey'
		/// </summary>
		public static string FieldNameStudyKey {get {return "StudyKey";}}
		#endregion
		#region Relation 'Athletes - TestGroupSubjects' ...........................

		/// <summary>
		/// Navigates to the 'AthletesRow' object related to this 'TestGroupSubjectsRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public AthletesRow GetAthletesRow()
		{
			// This follows the "Athletes - TestGroupSubjects" relation, the reverse of
			// AthletesRow.GetTestGroupSubjectsRows.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Athletes - TestGroupSubjects");
			if (row == null)
				return null;
			else
				return new AthletesRow(row);
		}
		#endregion
	}
}
