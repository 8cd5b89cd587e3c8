using System;
using System.Linq;
using C1.Data;

namespace mirolix.DataObjects.ds_mealevent
{
	#region -------- DATA ROW WRAPPER --------

	/* ------------------------------------------------------------ */
	/// <summary>
	/// DataRow wrapper for MealEvent_AthleteCost.
	/// </summary>
	/// <remarks>This object wraps a C1DataRow object. It provides no data, error or presence validation and will throw exceptions on any assignment that doesn't meet the underlying data constraints.
	/// Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.
	/// In addition, this class provides typed accessors for each defined property in the row.
	/// </remarks>
	/* ------------------------------------------------------------ */
	public class MealEvent_AthleteCostRow
	{
		/// <summary>
		/// The wrapper holds the row itself, not a copy; every setter writes straight through to
		/// it.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// This constructor skips the rowset check done in Obj, so it stays internal for callers
		/// that already know the row's table.
		/// </summary>
		internal MealEvent_AthleteCostRow(C1DataRow argDataRow)
		{
			this._c1DataRow = argDataRow;
		}

		/// <summary>
		/// Builds a MealEvent_AthleteCostRow (typed row) over a C1DataRow.
		/// </summary>
		/// <param name="argDataRow">The underlying C1DataRow</param>
		/// <returns>A typed row, or null if the underlying row is null or from another table</returns>
		/// <remarks>This routine verifies that the underlying row is in the correct rowset. It returns a new type object containing the given row; null if the row was null or a row from the wrong table was passed.</remarks>
		public static MealEvent_AthleteCostRow Obj(C1DataRow argDataRow)
		{
			// Null input yields null rather than an exception, so Obj can be chained on lookups
			// that may find nothing.
			if (argDataRow == null)
				return null;

			// Rows from another rowset are turned away here, so a caller gets null rather than a
			// wrapper whose field ordinals point at the wrong columns.
			if (argDataRow.CheckFullRowsetName("ds_mealevent", "MealEvent_AthleteCost") == false)
				return null;

			return new MealEvent_AthleteCostRow(argDataRow);
		}
		
		/// <summary>
		/// Gives access to the underlying C1DataRow object.
		/// </summary>
		/// <remarks>Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.</remarks>
		public C1DataRow Row
		{
			get { return this._c1DataRow; }
		}
		
		/// <summary>
		/// The DataTable name for this row.
		/// </summary>
		public static string TableViewName
		{
			get { return "MealEvent_AthleteCost"; }
		}
		
		/// <summary>
		/// Gets or sets the value of the TestGroupSubjectKey field.
		/// </summary>
		public int TestGroupSubjectKey
		{
			// Ordinal 0 must stay in step with the column order of MealEvent_AthleteCost;
			// reordering columns silently shifts every accessor below. The (int) cast unboxes, so
			// a stored value boxed as any other numeric type throws InvalidCastException rather
			// than converting.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set
			{
				// The value is written as it is given, with no range or presence check; constraint
				// failures surface as exceptions from the row.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Checks if the TestGroupSubjectKey value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsTestGroupSubjectKeyNull()
		{
			// Callers should test this before reading TestGroupSubjectKey, since the getter casts
			// to a non-nullable int and cannot return a DBNull value.
			return this._c1DataRow.IsFieldValueNull(0);
		}


		/// <summary>
		/// Sets the value of TestGroupSubjectKey to System.DBNull.Value.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey
		{
			get { return "TestGroupSubjectKey"; }
		}


		/// <summary>
		/// Gets or sets the value of the Meal Event Cost field.
		/// </summary>
		public double Meal_Event_Cost
		{
			// The (double) cast is an unboxing, so the column must hold a boxed double exactly. A
			// decimal or float value throws here instead of widening.
			get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Checks if the Meal Event Cost value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsMeal_Event_CostNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}


		/// <summary>
		/// Sets the value of Meal Event Cost to System.DBNull.Value.
		/// </summary>
		public void SetMeal_Event_CostNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameMeal_Event_Cost
		{
			// The field name contains a space while the property uses an underscore. Name-based
			// lookups must use this string, not the property name.
			get { return "Meal Event Cost"; }
		}


		/// <summary>
		/// Gets or sets the value of the AthleteName field.
		/// </summary>
		public string AthleteName
		{
			// The string cast passes a null reference through but throws if the stored value is a
			// non-string type.
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Checks if the AthleteName value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}


		/// <summary>
		/// Sets the value of AthleteName to System.DBNull.Value.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}


		/// <summary>
		/// Returns the parent row of Meal_Athlete_Info - MealEvent_AthleteCost. 
		/// </summary>
		/// <returns>A Meal_Athlete_InfoRow object containing the parent row, or null if the parent row is null.</returns>
		public Meal_Athlete_InfoRow GetMeal_Athlete_InfoRow()
		{
			// The relation name must match the relation defined in the dataset exactly, spaces and
			// hyphen included; any mismatch means no parent is found.
			C1DataRow dataRow = this._c1DataRow.GetParentRow("Meal_Athlete_Info - MealEvent_AthleteCost");
			// A missing parent gives null rather than an empty wrapper, so callers must check
			// before use.
			if (dataRow == null)
			{
				return null;
			}
			else
			{
				return new Meal_Athlete_InfoRow(dataRow);
			}
		}
	}

	/* ------------------------------------------------------------ */
	/// <summary>
	/// DataRow wrapper for MealEvent_Cost.
	/// </summary>
	/// <remarks>This object wraps a C1DataRow object. It provides no data, error or presence validation and will throw exceptions on any assignment that doesn't meet the underlying data constraints.
	/// Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.
	/// In addition, this class provides typed accessors for each defined property in the row.
	/// </remarks>
	/* ------------------------------------------------------------ */
	public class MealEvent_CostRow
	{
		private C1DataRow _c1DataRow;

		internal MealEvent_CostRow(C1DataRow argDataRow)
		{
			this._c1DataRow = argDataRow;
		}

		/// <summary>
		/// Builds a MealEvent_CostRow (typed row) over a C1DataRow.
		/// </summary>
		/// <param name="argDataRow">The underlying C1DataRow</param>
		/// <returns>A typed row, or null if the underlying row is null or from another table</returns>
		/// <remarks>This routine verifies that the underlying row is in the correct rowset. It returns a new type object containing the given row; null if the row was null or a row from the wrong table was passed.</remarks>
		public static MealEvent_CostRow Obj(C1DataRow argDataRow)
		{
			if (argDataRow == null)
				return null;

			// A MealEvent_AthleteCost row also carries a Meal Event Cost column, but it would fail
			// this check, because the name is matched, not the shape.
			if (argDataRow.CheckFullRowsetName("ds_mealevent", "MealEvent_Cost") == false)
				return null;

			return new MealEvent_CostRow(argDataRow);
		}
		
		/// <summary>
		/// Gives access to the underlying C1DataRow object.
		/// </summary>
		/// <remarks>Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.</remarks>
		public C1DataRow Row
		{
			get { return this._c1DataRow; }
		}
		
		/// <summary>
		/// The DataTable name for this row.
		/// </summary>
		public static string TableViewName
		{
			get { return "MealEvent_Cost"; }
		}
		
		/// <summary>
		/// Gets or sets the value of the MealEventKey field.
		/// </summary>
		public int MealEventKey
		{
			// Ordinal 0 here is MealEventKey; in MealEvent_CostChart the same key sits at ordinal
			// 1, so ordinals cannot be copied between wrappers.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Checks if the MealEventKey value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsMealEventKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}


		/// <summary>
		/// Sets the value of MealEventKey to System.DBNull.Value.
		/// </summary>
		public void SetMealEventKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameMealEventKey
		{
			get { return "MealEventKey"; }
		}


		/// <summary>
		/// Gets or sets the value of the EventDate field.
		/// </summary>
		public DateTime EventDate
		{
			// The (DateTime) cast unboxes and throws on a DBNull or a value of any other type;
			// check IsEventDateNull first when the column allows nulls.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(1); }
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Checks if the EventDate value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsEventDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}


		/// <summary>
		/// Sets the value of EventDate to System.DBNull.Value.
		/// </summary>
		public void SetEventDateNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameEventDate
		{
			get { return "EventDate"; }
		}


		/// <summary>
		/// Gets or sets the value of the Meal Event Cost field.
		/// </summary>
		public double Meal_Event_Cost
		{
			// The cost sits at ordinal 2 in this table but at ordinal 1 in MealEvent_AthleteCost,
			// although both use the same field name.
			get { return (double)_c1DataRow.GetFieldValueNotNull(2); }
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Checks if the Meal Event Cost value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsMeal_Event_CostNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}


		/// <summary>
		/// Sets the value of Meal Event Cost to System.DBNull.Value.
		/// </summary>
		public void SetMeal_Event_CostNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameMeal_Event_Cost
		{
			get { return "Meal Event Cost"; }
		}


		/// <summary>
		/// Returns the parent row of MealEvents - MealEvent_Cost. 
		/// </summary>
		/// <returns>A MealEventsRow object containing the parent row, or null if the parent row is null.</returns>
		public MealEventsRow GetMealEventsRow()
		{
			// The relation name has to match the one the dataset defines, character for character.
			C1DataRow dataRow = this._c1DataRow.GetParentRow("MealEvents - MealEvent_Cost");
			if (dataRow == null)
			{
				return null;
			}
			else
			{
				return new MealEventsRow(dataRow);
			}
		}
	}

	/* ------------------------------------------------------------ */
	/// <summary>
	/// DataRow wrapper for MealEvent_CostChart.
	/// </summary>
	/// <remarks>This object wraps a C1DataRow object. It provides no data, error or presence validation and will throw exceptions on any assignment that doesn't meet the underlying data constraints.
	/// Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.
	/// In addition, this class provides typed accessors for each defined property in the row.
	/// </remarks>
	/* ------------------------------------------------------------ */
	public class MealEvent_CostChartRow
	{
		private C1DataRow _c1DataRow;

		internal MealEvent_CostChartRow(C1DataRow argDataRow)
		{
			this._c1DataRow = argDataRow;
		}

		/// <summary>
		/// Builds a MealEvent_CostChartRow (typed row) over a C1DataRow.
		/// </summary>
		/// <param name="argDataRow">The underlying C1DataRow</param>
		/// <returns>A typed row, or null if the underlying row is null or from another table</returns>
		/// <remarks>This routine verifies that the underlying row is in the correct rowset. It returns a new type object containing the given row; null if the row was null or a row from the wrong table was passed.</remarks>
		public static MealEvent_CostChartRow Obj(C1DataRow argDataRow)
		{
			if (argDataRow == null)
				return null;

			// Only rows whose rowset is ds_mealevent and MealEvent_CostChart are wrapped; anything
			// else gives null.
			if (argDataRow.CheckFullRowsetName("ds_mealevent", "MealEvent_CostChart") == false)
				return null;

			return new MealEvent_CostChartRow(argDataRow);
		}
		
		/// <summary>
		/// Gives access to the underlying C1DataRow object.
		/// </summary>
		/// <remarks>Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.</remarks>
		public C1DataRow Row
		{
			get { return this._c1DataRow; }
		}
		
		/// <summary>
		/// The DataTable name for this row.
		/// </summary>
		public static string TableViewName
		{
			get { return "MealEvent_CostChart"; }
		}
		
		/// <summary>
		/// Gets or sets the value of the TestGroupSubjectKey field.
		/// </summary>
		public int TestGroupSubjectKey
		{
			// This table's columns run TestGroupSubjectKey 0, MealEventKey 1, Meal Event Cost 2,
			// AthleteName 3, Date From 4, Date To 5; every accessor below depends on that order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Checks if the TestGroupSubjectKey value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsTestGroupSubjectKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}


		/// <summary>
		/// Sets the value of TestGroupSubjectKey to System.DBNull.Value.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey
		{
			get { return "TestGroupSubjectKey"; }
		}


		/// <summary>
		/// Gets or sets the value of the MealEventKey field.
		/// </summary>
		public int MealEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Checks if the MealEventKey value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsMealEventKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}


		/// <summary>
		/// Sets the value of MealEventKey to System.DBNull.Value.
		/// </summary>
		public void SetMealEventKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameMealEventKey
		{
			get { return "MealEventKey"; }
		}


		/// <summary>
		/// Gets or sets the value of the Meal Event Cost field.
		/// </summary>
		public double Meal_Event_Cost
		{
			get { return (double)_c1DataRow.GetFieldValueNotNull(2); }
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Checks if the Meal Event Cost value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsMeal_Event_CostNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}


		/// <summary>
		/// Sets the value of Meal Event Cost to System.DBNull.Value.
		/// </summary>
		public void SetMeal_Event_CostNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameMeal_Event_Cost
		{
			get { return "Meal Event Cost"; }
		}


		/// <summary>
		/// Gets or sets the value of the AthleteName field.
		/// </summary>
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Checks if the AthleteName value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}


		/// <summary>
		/// Sets the value of AthleteName to System.DBNull.Value.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}


		/// <summary>
		/// Gets or sets the value of the Date From field.
		/// </summary>
		public DateTime Date_From
		{
			// Nothing here requires Date From to be on or before Date To; each date is stored as
			// given.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(4); }
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Checks if the Date From value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsDate_FromNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}


		/// <summary>
		/// Sets the value of Date From to System.DBNull.Value.
		/// </summary>
		public void SetDate_FromNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameDate_From
		{
			get { return "Date From"; }
		}


		/// <summary>
		/// Gets or sets the value of the Date To field.
		/// </summary>
		public DateTime Date_To
		{
			// Each setter is independent, so setting Date To first and Date From second leaves the
			// row with whatever pair results, valid or not.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		/// <summary>
		/// Checks if the Date To value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsDate_ToNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}


		/// <summary>
		/// Sets the value of Date To to System.DBNull.Value.
		/// </summary>
		public void SetDate_ToNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameDate_To
		{
			// This table exposes no parent row lookup, unlike the two cost tables above.
			get { return "Date To"; }
		}
	}

	/* ------------------------------------------------------------ */
	/// <summary>
	/// DataRow wrapper for ReadEvent_Calc_Hunger.
	/// </summary>
	/// <remarks>This object wraps a C1DataRow object. It provides no data, error or presence validation and will throw exceptions on any assignment that doesn't meet the underlying data constraints.
	/// Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.
	/// In addition, this class provides typed accessors for each defined property in the row.
	/// </remarks>
	/* ------------------------------------------------------------ */
	public class ReadEvent_Calc_HungerRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_Calc_HungerRow(C1DataRow argDataRow)
		{
			this._c1DataRow = argDataRow;
		}

		/// <summary>
		/// Builds a ReadEvent_Calc_HungerRow (typed row) over a C1DataRow.
		/// </summary>
		/// <param name="argDataRow">The underlying C1DataRow</param>
		/// <returns>A typed row, or null if the underlying row is null or from another table</returns>
		/// <remarks>This routine verifies that the underlying row is in the correct rowset. It returns a new type object containing the given row; null if the row was null or a row from the wrong table was passed.</remarks>
		public static ReadEvent_Calc_HungerRow Obj(C1DataRow argDataRow)
		{
			if (argDataRow == null)
				return null;

			// This check keeps a ReadEvent_Calc_Hunger wrapper from being built over another
			// table's row, where ordinals 3 and 4 would hold other data.
			if (argDataRow.CheckFullRowsetName("ds_mealevent", "ReadEvent_Calc_Hunger") == false)
				return null;

			return new ReadEvent_Calc_HungerRow(argDataRow);
		}
		
		/// <summary>
		/// Gives access to the underlying C1DataRow object.
		/// </summary>
		/// <remarks>Methods and properties inherited from the base C1DataRow class are available for the full range of behaviors.</remarks>
		public C1DataRow Row
		{
			get { return this._c1DataRow; }
		}
		
		/// <summary>
		/// The DataTable name for this row.
		/// </summary>
		public static string TableViewName
		{
			get { return "ReadEvent_Calc_Hunger"; }
		}
		
		/// <summary>
		/// Gets or sets the value of the AthleteKey field.
		/// </summary>
		public int AthleteKey
		{
			// This table keys on AthleteKey at ordinal 0, not TestGroupSubjectKey, so it cannot
			// share accessors with the cost wrappers.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Checks if the AthleteKey value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsAthleteKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}


		/// <summary>
		/// Sets the value of AthleteKey to System.DBNull.Value.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}


		/// <summary>
		/// Gets or sets the value of the EventDate field.
		/// </summary>
		public DateTime EventDate
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(1); }
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Checks if the EventDate value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsEventDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}


		/// <summary>
		/// Sets the value of EventDate to System.DBNull.Value.
		/// </summary>
		public void SetEventDateNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameEventDate
		{
			get { return "EventDate"; }
		}


		/// <summary>
		/// Gets or sets the value of the AthleteName field.
		/// </summary>
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Checks if the AthleteName value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}


		/// <summary>
		/// Sets the value of AthleteName to System.DBNull.Value.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}


		/// <summary>
		/// Gets or sets the value of the Hunger Before field.
		/// </summary>
		public double Hunger_Before
		{
			// The (double) unboxing throws on DBNull; a rating that was never entered has to be
			// detected with IsHunger_BeforeNull, since the getter gives no default.
			get { return (double)_c1DataRow.GetFieldValueNotNull(3); }
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Checks if the Hunger Before value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsHunger_BeforeNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}


		/// <summary>
		/// Sets the value of Hunger Before to System.DBNull.Value.
		/// </summary>
		public void SetHunger_BeforeNull()
		{
			// Clearing a rating to DBNull means the matching getter throws until a value is set
			// again.
			this._c1DataRow.SetFieldValueNull(3);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameHunger_Before
		{
			get { return "Hunger Before"; }
		}


		/// <summary>
		/// Gets or sets the value of the Hunger After field.
		/// </summary>
		public double Hunger_After
		{
			// The Before and After ratings are stored apart and no relation between them is
			// checked; a difference such as 7.0 before and 3.0 after has to be worked out by the
			// caller.
			get { return (double)_c1DataRow.GetFieldValueNotNull(4); }
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Checks if the Hunger After value is NULL.
		/// </summary>
		/// <returns>true if the the value is DBNull; false if it is not</returns>
		public bool IsHunger_AfterNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}


		/// <summary>
		/// Sets the value of Hunger After to System.DBNull.Value.
		/// </summary>
		public void SetHunger_AfterNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}


		/// <summary>
		/// Reports the name of the DataField for this property.
		/// </summary>
		public static string FieldNameHunger_After
		{
			// The space in this name must be kept when the column is looked up by name.
			get { return "Hunger After"; }
		}
	}

	#endregion
}
