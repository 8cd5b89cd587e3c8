/*
 * Wraps one row of the ds_sportsetup SportTrainingGroups rowset and reads and writes its three
 * columns by ordinal position on the held C1DataRow: an integer key, a description string and an
 * ActiveFlag boolean. Obj is the checked factory and returns null for a null row or a row from any
 * other rowset.
 */
using System;
using System.Data.SqlTypes;

// Written by C1DataObjects Dataset Generator
namespace lanlalin.DataObjects.ds_sportsetup
{
	#region SportTrainingGroupsRow
	public class SportTrainingGroupsRow
	{
		#region Internal
		/// <summary>
		/// Skips the rowset check, so code in this assembly that calls it must already know the row
		/// comes from SportTrainingGroups.
		/// </summary>
		internal SportTrainingGroupsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static SportTrainingGroupsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_sportsetup", "SportTrainingGroups")) ? new SportTrainingGroupsRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "SportTrainingGroups";}
		}
		public int SportTrainingGroupKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsSportTrainingGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportTrainingGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportTrainingGroupKey
		{
			get {return "SportTrainingGroupKey";}
		}
		public string TrainingGroupDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsTrainingGroupDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTrainingGroupDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameTrainingGroupDesc
		{
			get {return "TrainingGroupDesc";}
		}
		public bool ActiveFlag
		{
			// Unboxes as Boolean, so catch a null ActiveFlag with IsActiveFlagNull before reading.
			// Within this class, SetActiveFlagNull is the only way to store a null, because the
			// setter takes a plain bool.
			get {return (System.Boolean)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameActiveFlag
		{
			get {return "ActiveFlag";}
		}

	}
	#endregion SportTrainingGroupsRow

}
