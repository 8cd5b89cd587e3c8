/*
 * Wraps rows of the ds_research_Sport_blood dataset in three typed classes, one per table: an
 * athlete table and two tables that hang off it, sport results and blood-type readings. Each
 * wrapper holds a single C1DataRow and exposes each column as a typed property read by fixed
 * position. Each column also has Is...Null and Set...Null methods and a static string with its
 * column name. Obj is the checked way in from a raw row. From an athlete row, the Get...Rows
 * methods follow a named relation down to wrapped child rows, and each child's
 * GetResearch_Ath_infoRow follows the same relation name back up.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_blood
{
	/// <summary>
	/// Typed view over one row of the Research_Ath_info table. It keeps no copy of the data, so
	/// every read and write goes straight to the wrapped C1DataRow, and two wrappers over the same
	/// row see each other's changes.
	/// </summary>
	public class Research_Ath_infoRow
	{
		/// <summary>
		/// The only state is the underlying row. The constructor sets it once, nothing replaces it
		/// afterwards, and Row hands the same reference back out.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Unlike Obj, this constructor does no null or rowset check. In this file it is reached
		/// only through Obj and through the parent lookups of the two child classes, which pass
		/// rows returned by GetParentRow.
		/// </summary>
		internal Research_Ath_infoRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null instead of throwing in two cases: a null row, or a row that
			// CheckFullRowsetName does not accept for the pair ds_research_Sport_blood /
			// Research_Ath_info. Callers must test the result for null.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_Sport_blood", "Research_Ath_info")) return null;
			return new Research_Ath_infoRow(c1DataRow);
		}
		#endregion

		// Row property
		#region public C1.Data.C1DataRow Row
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		#endregion

		// Table and field property
		#region AthleteKey

		#region FieldNameAthleteKey
		public static string TableViewName
		{
			get
			{
				return "Research_Ath_info";
			}
		}

		public static string FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}
		#endregion

		#region AthleteKey
		public int AthleteKey
		{
			get
			{
				// Reads column 0 by position, so the index must follow the column order of the
				// rowset. The getter has no null branch of its own and unboxes whatever
				// GetFieldValueNotNull returns straight to int, so callers should test
				// IsAthleteKeyNull first when the key may be empty.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				// An int can't carry null, so clearing this column has to go through
				// SetAthleteKeyNull rather than this setter.
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		#endregion

		#endregion

		#region AthleteName

		#region FieldNameAthleteName
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		#endregion

		#region AthleteName
		public string AthleteName
		{
			get
			{
				// Reads column 1 by position and casts it to string. The cast is a reference
				// conversion, so a value of another type fails here rather than being turned into
				// text.
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		// Child relation method and property
		#region public caltero.DataObjects.ds_research_Sport_blood.Research_data_SportRow[] GetResearch_data_SportRows()
		public caltero.DataObjects.ds_research_Sport_blood.Research_data_SportRow[] GetResearch_data_SportRows()
		{
			// Looks up the relation by its exact name. The same literal is returned by
			// RelationNameResearch_Ath_info___Research_data_Sport and passed to GetParentRow in
			// Research_data_SportRow, so a rename must change all three together.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
			int length = childRows.Length;
			// Allocates one slot per child row. With no children the result is an empty array, not
			// null. The uint cast leaves the size unchanged, because Length is never negative.
			caltero.DataObjects.ds_research_Sport_blood.Research_data_SportRow[] rows = new caltero.DataObjects.ds_research_Sport_blood.Research_data_SportRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				// Wraps each raw child through the internal constructor, which skips the Obj
				// rowset check. For example, three child rows become three Research_data_SportRow
				// objects at indexes 0, 1 and 2, in the order GetChildRows returned them.
				rows[i] = new caltero.DataObjects.ds_research_Sport_blood.Research_data_SportRow(childRows[i]);
			}
			return rows;
		}
		#endregion

		#region public static string RelationNameResearch_Ath_info___Research_data_Sport
		public static string RelationNameResearch_Ath_info___Research_data_Sport
		{
			get
			{
				// Exposes the relation name to callers that work on C1DataRow directly. It must
				// stay equal to the literal used in the downward and upward lookups.
				return "Research_Ath_info - Research_data_Sport";
			}
		}
		#endregion

		#region public caltero.DataObjects.ds_research_Sport_blood.Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows()
		public caltero.DataObjects.ds_research_Sport_blood.Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows()
		{
			// Same pattern as GetResearch_data_SportRows, over the blood-type relation. This
			// literal is shared with RelationNameResearch_Ath_info___Research_Data_BloodType and
			// with Research_Data_BloodTypeRow.GetResearch_Ath_infoRow.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_BloodType");
			int length = childRows.Length;
			caltero.DataObjects.ds_research_Sport_blood.Research_Data_BloodTypeRow[] rows = new caltero.DataObjects.ds_research_Sport_blood.Research_Data_BloodTypeRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				rows[i] = new caltero.DataObjects.ds_research_Sport_blood.Research_Data_BloodTypeRow(childRows[i]);
			}
			return rows;
		}
		#endregion

		#region public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		{
			get
			{
				return "Research_Ath_info - Research_Data_BloodType";
			}
		}
		#endregion

	}

	/// <summary>
	/// Typed view over one Research_data_Sport row, with thirteen columns at positions 0 to 12. It
	/// carries AthleteKey and AthleteName columns of its own, but the parent athlete wrapper is
	/// reached through the relation, not by reading AthleteKey.
	/// </summary>
	public class Research_data_SportRow
	{
		private C1DataRow _c1DataRow;

		internal Research_data_SportRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_data_SportRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_data_SportRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Checked entry point. It returns null for a null row, or for a row that
			// CheckFullRowsetName does not match to ds_research_Sport_blood / Research_data_Sport.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_Sport_blood", "Research_data_Sport")) return null;
			return new Research_data_SportRow(c1DataRow);
		}
		#endregion

		// Row property
		#region public C1.Data.C1DataRow Row
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		#endregion

		// Table and field property
		#region AthleteKey

		#region FieldNameAthleteKey
		public static string TableViewName
		{
			get
			{
				return "Research_data_Sport";
			}
		}

		public static string FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}
		#endregion

		#region AthleteKey
		public int AthleteKey
		{
			get
			{
				// Column positions are per table, even for shared names. AthleteName is column 1
				// in Research_Ath_infoRow but column 3 here, so indexes can't be copied between
				// classes.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		#endregion

		#endregion

		#region SportEventKey

		#region FieldNameSportEventKey
		public static string FieldNameSportEventKey
		{
			get
			{
				return "SportEventKey";
			}
		}
		#endregion

		#region SportEventKey
		public int SportEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsSportEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSportEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		#region SportEventResultKey

		#region FieldNameSportEventResultKey
		public static string FieldNameSportEventResultKey
		{
			get
			{
				return "SportEventResultKey";
			}
		}
		#endregion

		#region SportEventResultKey
		public int SportEventResultKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSportEventResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSportEventResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		#endregion

		#endregion

		#region AthleteName

		#region FieldNameAthleteName
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		#endregion

		#region AthleteName
		public string AthleteName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		#endregion

		#endregion

		#region SportDesc

		#region FieldNameSportDesc
		public static string FieldNameSportDesc
		{
			get
			{
				return "SportDesc";
			}
		}
		#endregion

		#region SportDesc
		public string SportDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsSportDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetSportDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		#endregion

		#endregion

		#region Date_From

		#region FieldNameDate_From
		public static string FieldNameDate_From
		{
			get
			{
				// The column name contains a space, unlike the property Date_From. Any code that
				// addresses this column by name must use this string.
				return "Date From";
			}
		}
		#endregion

		#region Date_From
		public DateTime Date_From
		{
			get
			{
				// Unboxing to DateTime needs a boxed DateTime in the column. Test IsDate_FromNull
				// first when the date may be missing.
				return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		#endregion

		#endregion

		#region Date_To

		#region FieldNameDate_To
		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		#endregion

		#region Date_To
		public DateTime Date_To
		{
			get
			{
				// Column 6 follows the same rule as Date_From: a boxed DateTime is required, and
				// IsDate_ToNull should be checked first for an empty date.
				return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		#endregion

		#endregion

		#region TrainingUnitName

		#region FieldNameTrainingUnitName
		public static string FieldNameTrainingUnitName
		{
			get
			{
				return "TrainingUnitName";
			}
		}
		#endregion

		#region TrainingUnitName
		public string TrainingUnitName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsTrainingUnitNameNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetTrainingUnitNameNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		#endregion

		#endregion

		#region Distance

		#region FieldNameDistance
		public static string FieldNameDistance
		{
			get
			{
				return "Distance";
			}
		}
		#endregion

		#region Distance
		public int Distance
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(8);
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsDistanceNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetDistanceNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		#endregion

		#endregion

		#region UOMDesc

		#region FieldNameUOMDesc
		public static string FieldNameUOMDesc
		{
			get
			{
				return "UOMDesc";
			}
		}
		#endregion

		#region UOMDesc
		public string UOMDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(9);
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		#endregion

		#endregion

		#region Placement

		#region FieldNamePlacement
		public static string FieldNamePlacement
		{
			get
			{
				return "Placement";
			}
		}
		#endregion

		#region Placement
		public int Placement
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(10);
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		public bool IsPlacementNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetPlacementNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}
		#endregion

		#endregion

		#region Speed_per_second

		#region FieldNameSpeed_per_second
		public static string FieldNameSpeed_per_second
		{
			get
			{
				return "Speed per second";
			}
		}
		#endregion

		#region Speed_per_second
		public float Speed_per_second
		{
			get
			{
				// Unboxing requires the stored value to be exactly a float (System.Single). A
				// boxed double in this column throws InvalidCastException rather than narrowing.
				return (float)_c1DataRow.GetFieldValueNotNull(11);
			}
			set
			{
				_c1DataRow.SetFieldValue(11, value);
			}
		}

		public bool IsSpeed_per_secondNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}

		public void SetSpeed_per_secondNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}
		#endregion

		#endregion

		#region Total_Time_Sec

		#region FieldNameTotal_Time_Sec
		public static string FieldNameTotal_Time_Sec
		{
			get
			{
				// The column name uses spaces, while the property name uses underscores.
				return "Total Time Sec";
			}
		}
		#endregion

		#region Total_Time_Sec
		public float Total_Time_Sec
		{
			get
			{
				// Same exact-type rule as Speed_per_second: the column value must be boxed as
				// float, or the unboxing throws.
				return (float)_c1DataRow.GetFieldValueNotNull(12);
			}
			set
			{
				_c1DataRow.SetFieldValue(12, value);
			}
		}

		public bool IsTotal_Time_SecNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}

		public void SetTotal_Time_SecNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}
		#endregion

		#endregion

		// Parent relation methods and property
		#region public caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		public caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Follows the same relation name that GetResearch_data_SportRows uses to go down. When
			// GetParentRow finds no parent, null is returned instead of a wrapper.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			return (parentRow == null ? null : new caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow(parentRow));
		}
		#endregion

	}

	/// <summary>
	/// Typed view over one Research_Data_BloodType row, with eight columns at positions 0 to 7. It
	/// has the same shape as the class of the same name in ds_research_fit_blood, but it is a
	/// separate type that checks its own dataset name in Obj.
	/// </summary>
	public class Research_Data_BloodTypeRow
	{
		private C1DataRow _c1DataRow;

		internal Research_Data_BloodTypeRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_Data_BloodTypeRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_Data_BloodTypeRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row, or for a row that does not pass CheckFullRowsetName for
			// ds_research_Sport_blood / Research_Data_BloodType.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_Sport_blood", "Research_Data_BloodType")) return null;
			return new Research_Data_BloodTypeRow(c1DataRow);
		}
		#endregion

		// Row property
		#region public C1.Data.C1DataRow Row
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		#endregion

		// Table and field property
		#region AthleteKey

		#region FieldNameAthleteKey
		public static string TableViewName
		{
			get
			{
				return "Research_Data_BloodType";
			}
		}

		public static string FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}
		#endregion

		#region AthleteKey
		public int AthleteKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		#endregion

		#endregion

		#region MealEventKey

		#region FieldNameMealEventKey
		public static string FieldNameMealEventKey
		{
			get
			{
				return "MealEventKey";
			}
		}
		#endregion

		#region MealEventKey
		public int MealEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		#region BloodTypeKey

		#region FieldNameBloodTypeKey
		public static string FieldNameBloodTypeKey
		{
			get
			{
				return "BloodTypeKey";
			}
		}
		#endregion

		#region BloodTypeKey
		public int BloodTypeKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		#endregion

		#endregion

		#region BloodTypeDesc

		#region FieldNameBloodTypeDesc
		public static string FieldNameBloodTypeDesc
		{
			get
			{
				return "BloodTypeDesc";
			}
		}
		#endregion

		#region BloodTypeDesc
		public string BloodTypeDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsBloodTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetBloodTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		#endregion

		#endregion

		#region AthleteName

		#region FieldNameAthleteName
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		#endregion

		#region AthleteName
		public string AthleteName
		{
			get
			{
				// AthleteName is column 4 in this table, not column 1 as in the athlete table.
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		#endregion

		#endregion

		#region Date_From

		#region FieldNameDate_From
		public static string FieldNameDate_From
		{
			get
			{
				return "Date From";
			}
		}
		#endregion

		#region Date_From
		public DateTime Date_From
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		#endregion

		#endregion

		#region Date_To

		#region FieldNameDate_To
		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		#endregion

		#region Date_To
		public DateTime Date_To
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		#endregion

		#endregion

		#region Comply_Level_Reading

		#region FieldNameComply_Level_Reading
		public static string FieldNameComply_Level_Reading
		{
			get
			{
				return "Comply_Level_Reading";
			}
		}
		#endregion

		#region Comply_Level_Reading
		public double Comply_Level_Reading
		{
			get
			{
				// Unboxes to double, so the stored value must be a boxed double; a boxed float or
				// int throws InvalidCastException. Test IsComply_Level_ReadingNull first when the
				// reading may be missing.
				return (double)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsComply_Level_ReadingNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetComply_Level_ReadingNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		#endregion

		#endregion

		// Parent relation methods and property
		#region public caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		public caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Uses the blood-type relation literal, the same one GetResearch_Data_BloodTypeRows
			// passes to GetChildRows. Returns null when no parent row is found.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_BloodType");
			return (parentRow == null ? null : new caltero.DataObjects.ds_research_Sport_blood.Research_Ath_infoRow(parentRow));
		}
		#endregion

	}
}
