/*
 * Wraps one C1DataRow from the WOevent_ExerciseInfo table view and maps its six columns, ordinals
 * 0 to 5, to typed properties, each with a null test, a null setter and a field-name constant.
 * Accessors read and write the shared row directly. GetWOEventExercisesRow goes up to the parent
 * WOEventExercises row through the relation that WOEventExercisesRow.GetWOevent_ExerciseInfoRows
 * follows downward.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOevent_ExerciseInfoRow
	{
		private C1DataRow _c1DataRow;

		/// <summary>
		/// This constructor does no checks; Obj is the checked entry point.
		/// </summary>
		internal WOevent_ExerciseInfoRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOevent_ExerciseInfoRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOevent_ExerciseInfo")
			? new WOevent_ExerciseInfoRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOevent_ExerciseInfo"; }
		}

		#region Properties

		//int
		public int WOEventExerciseKey
		{
			// WOEventExerciseKey is column 0 in this view, the same ordinal it has in
			// WOEventExercisesRow.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsWOEventExerciseKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetWOEventExerciseKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWOEventExerciseKey
		{
			get { return "WOEventExerciseKey"; }
		}


		//string
		public string Equipment_Exercise
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsEquipment_ExerciseNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetEquipment_ExerciseNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameEquipment_Exercise
		{
			// The column name contains a space, so name-based access must use this constant and
			// not "Equipment_Exercise".
			get { return "Equipment Exercise"; }
		}


		//int
		public int SeqNo
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSeqNoNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSeqNoNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSeqNo
		{
			get { return "SeqNo"; }
		}


		//string
		public string EquipmentDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsEquipmentDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetEquipmentDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameEquipmentDesc
		{
			get { return "EquipmentDesc"; }
		}


		//string
		public string ExerciseDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsExerciseDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetExerciseDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameExerciseDesc
		{
			get { return "ExerciseDesc"; }
		}


		//int
		public int MaxLoad
		{
			// MaxLoad is ordinal 5 here but 6 in WOEvent_PlanExerciseRow; each class's indexes
			// apply only to its own view.
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsMaxLoadNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetMaxLoadNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameMaxLoad
		{
			get { return "MaxLoad"; }
		}


		#endregion

		#region Relationships

		public WOEventExercisesRow GetWOEventExercisesRow()
		{
			// This literal must match the relation name WOEventExercisesRow uses for its children;
			// a missing parent comes back as null.
			C1DataRow r = _c1DataRow.GetParentRow("WOEventExercises - WOevent_ExerciseInfo");
			return r == null ? null : new WOEventExercisesRow(r);
		}

		#endregion
	}
}
