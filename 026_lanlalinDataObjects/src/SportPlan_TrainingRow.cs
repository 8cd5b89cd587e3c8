/*
 * Wraps a row of the SportPlan_Training rowset, exposing its six columns by position as typed
 * properties, each with a null test, a null setter and a column-name constant. Obj validates the
 * rowset before wrapping. The internal constructor serves classes that already hold such a row,
 * such as SportPlansRow.GetSportPlan_TrainingRows. The only navigation is upward to the owning
 * SportPlansRow.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlan_TrainingRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		internal SportPlan_TrainingRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlan_TrainingRow Obj(C1.Data.C1DataRow row)
		{
			// A null row or a row from another rowset yields null rather than a wrapper, so the
			// result must be checked.
			if (row == null || !row.CheckFullRowsetName("", "SportPlan_Training"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlan_TrainingRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlan_Training"; } 
		}

		public int SportPlanKey
		{
			// Positions are specific to this class: SportPlanKey is at 0 and SportKey at 1. Code
			// that reads by index must follow this layout and not that of SportPlansRow.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSportPlanKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetSportPlanKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportPlanKey
		{
			get { return "SportPlanKey"; }
		}

		public int SportKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSportKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetSportKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportKey
		{
			get { return "SportKey"; }
		}

		public int SportTrainingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSportTrainingKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(2); 
		}

		public void SetSportTrainingKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSportTrainingKey
		{
			get { return "SportTrainingKey"; }
		}

		public string TrainingUnitName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsTrainingUnitNameNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(3); 
		}

		public void SetTrainingUnitNameNull() 
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameTrainingUnitName
		{
			get { return "TrainingUnitName"; }
		}

		public string TrainingGroupDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsTrainingGroupDescNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(4); 
		}

		public void SetTrainingGroupDescNull() 
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameTrainingGroupDesc
		{
			get { return "TrainingGroupDesc"; }
		}

		public string Training_Unit
		{
			// The cast throws InvalidCastException when the stored value is not a string.
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsTraining_UnitNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(5); 
		}

		public void SetTraining_UnitNull() 
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameTraining_Unit
		{
			// The returned column name contains a space, "Training Unit", unlike the property name
			// Training_Unit. Name-based lookups must use this constant rather than the property
			// name.
			get { return "Training Unit"; }
		}

		public SportPlansRow GetSportPlansRow()
		{
			// Shares the constant SportPlansRow uses to list these children. Null comes back when
			// the row has no parent.
			C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlansRow.RelationNameSportPlans___SportPlan_Training);
			if (parentRow == null)
				return null;
			return new SportPlansRow(parentRow);
		}
	}
}
