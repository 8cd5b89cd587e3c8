using System;
using C1.Data;

/// <summary>
/// This class lies outside the namespace and has only an empty constructor, so it holds no state
/// and does nothing when created.
/// </summary>
public class C1DataObjectsAssemblyManager
	{
		/// <summary>
		/// Constructor
		/// </summary>
		public C1DataObjectsAssemblyManager()
		{
		}
   }

namespace dl_readingtypes.DataObjects
{
	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_Athlete_InfoRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_Athlete_InfoRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_Athlete_InfoRow
	{
		/// <summary>
		/// This is the only state the wrapper holds; every property reads and writes the shared
		/// row, so changes made through one wrapper are seen by every other wrapper around the same
		/// row.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The constructor is internal and does not check the table name, so only code in this
		/// assembly that already knows the row's table should call it; outside callers go through
		/// Obj.
		/// </summary>
		internal ReadEvent_Athlete_InfoRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_Athlete_Info table.
		/// </summary>
		public static ReadEvent_Athlete_InfoRow Obj(C1DataRow c1DataRow)
		{
			// The empty first argument and the table name must both match what the row reports, or
			// the method returns null instead of a wrapper around the wrong table's row.
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_Athlete_Info"))
			{
				return null;
			}
			return new ReadEvent_Athlete_InfoRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_Athlete_Info";
			}
		}  



		/// <summary>
		/// Value of the underlying TestGroupSubjectKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsTestGroupSubjectKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetTestGroupSubjectKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int TestGroupSubjectKey
		{
			get
			{
				// GetFieldValueNotNull is used so a DBNull field is not simply unboxed into an
				// int; callers should check IsTestGroupSubjectKeyNull() first when the column can
				// hold DBNull.
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				// The column index, 0, must match the field's position in the table schema; if the
				// field order changes, every index in this class must change with it.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying TestGroupSubjectKey field.
		/// </summary>
		public static String FieldNameTestGroupSubjectKey
		{
			get
			{
				return "TestGroupSubjectKey";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String AthleteName
		{
			get
			{
				// A string field is read through GetFieldValueNotNull as well, so check
				// IsAthleteNameNull() first instead of expecting a null string back.
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying AthleteName field.
		/// </summary>
		public static String FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}

		/// <summary>
		/// Value of the underlying TestGroupName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsTestGroupNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetTestGroupNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String TestGroupName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsTestGroupNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetTestGroupNameNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying TestGroupName field.
		/// </summary>
		public static String FieldNameTestGroupName
		{
			get
			{
				return "TestGroupName";
			}
		}

		/// <summary>
		/// Value of the underlying Group_Start_Date field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsGroup_Start_DateNull() method to indicate if the 
		/// field value is DBNull. You can call SetGroup_Start_DateNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public DateTime Group_Start_Date
		{
			get
			{
				// The DateTime cast unboxes the stored value, so a DBNull or non-DateTime value
				// cannot be returned as a date; check IsGroup_Start_DateNull() first.
				return ((DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsGroup_Start_DateNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetGroup_Start_DateNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying Group_Start_Date field.
		/// </summary>
		public static String FieldNameGroup_Start_Date
		{
			get
			{
				// The store field name contains spaces, so this string differs from the property
				// name; code that builds filters or lookups by name must use this value rather
				// than the identifier.
				return "Group Start Date";
			}
		}

		/// <summary>
		/// Value of the underlying StudyName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsStudyNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetStudyNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String StudyName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsStudyNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetStudyNameNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the underlying StudyName field.
		/// </summary>
		public static String FieldNameStudyName
		{
			get
			{
				return "StudyName";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int AthleteKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the underlying AthleteKey field.
		/// </summary>
		public static String FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}

		/// <summary>
		/// Returns an array of objects corresponding to rows in the ReadEvent_PlanDay table
		/// that are related to the current ReadEvent_Athlete_InfoRow object.
		/// </summary>
		/// <returns>An array of ReadEvent_PlanDayRow objects.</returns>
		public ReadEvent_PlanDayRow[] GetReadEvent_PlanDayRows()
		{
			// The relation name must match the one defined in the schema exactly, including the
			// spaces around the hyphen; it is repeated in
			// RelationNameReadEvent_Athlete_Info___ReadEvent_PlanDay below, so change both
			// together.
			C1DataRow[] list = this._c1DataRow.GetChildRows("ReadEvent_Athlete_Info - ReadEvent_PlanDay");
			int size = list.Length;
			ReadEvent_PlanDayRow[] objList = new ReadEvent_PlanDayRow[size];
			// Each child row is wrapped with the internal constructor, without the table check
			// that Obj performs, so the array order follows the order GetChildRows returns. When
			// there are no children, size is 0 and an empty array comes back rather than null.
			for (int i = 0; i < size; i++)
			{
				objList[i] = new ReadEvent_PlanDayRow(list[i]);
			}
			return objList;
		}

		/// <summary>
		/// Name of the relationship to the ReadEvent_PlanDay table.
		/// </summary>
		public static String RelationNameReadEvent_Athlete_Info___ReadEvent_PlanDay
		{
			get
			{
				return "ReadEvent_Athlete_Info - ReadEvent_PlanDay";
			}
		}

		/// <summary>
		/// Returns an array of objects corresponding to rows in the ReadingEvents table
		/// that are related to the current ReadEvent_Athlete_InfoRow object.
		/// </summary>
		/// <returns>An array of ReadingEventsRow objects.</returns>
		public ReadingEventsRow[] GetReadingEventsRows()
		{
			// The relation name must match the schema exactly and is repeated in
			// RelationNameReadEvent_Athlete_Info___ReadingEvents; rename both at once.
			C1DataRow[] list = this._c1DataRow.GetChildRows("ReadEvent_Athlete_Info - ReadingEvents");
			int size = list.Length;
			ReadingEventsRow[] objList = new ReadingEventsRow[size];
			// Each child row is wrapped the same way as above; no children yields an empty array.
			for (int i = 0; i < size; i++)
			{
				objList[i] = new ReadingEventsRow(list[i]);
			}
			return objList;
		}

		/// <summary>
		/// Name of the relationship to the ReadingEvents table.
		/// </summary>
		public static String RelationNameReadEvent_Athlete_Info___ReadingEvents
		{
			get
			{
				return "ReadEvent_Athlete_Info - ReadingEvents";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_Calc_BMIRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_Calc_BMIRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_Calc_BMIRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_Calc_BMIRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_Calc_BMI table.
		/// </summary>
		public static ReadEvent_Calc_BMIRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_Calc_BMI"))
			{
				return null;
			}
			return new ReadEvent_Calc_BMIRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_Calc_BMI";
			}
		}  



		/// <summary>
		/// Value of the underlying TestGroupSubjectKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsTestGroupSubjectKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetTestGroupSubjectKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int TestGroupSubjectKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying TestGroupSubjectKey field.
		/// </summary>
		public static String FieldNameTestGroupSubjectKey
		{
			get
			{
				return "TestGroupSubjectKey";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String AthleteName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying AthleteName field.
		/// </summary>
		public static String FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingEventDate field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingEventDateNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingEventDateNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public DateTime ReadingEventDate
		{
			get
			{
				return ((DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingEventDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingEventDateNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying ReadingEventDate field.
		/// </summary>
		public static String FieldNameReadingEventDate
		{
			get
			{
				return "ReadingEventDate";
			}
		}

		/// <summary>
		/// Value of the underlying BMI field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsBMINull() method to indicate if the 
		/// field value is DBNull. You can call SetBMINull() to set the
		/// field value to DBNull.
		/// </remarks>
		public float BMI
		{
			get
			{
				// The cast to float unboxes the stored object, so it succeeds only when the row
				// holds a float (System.Single); a double or decimal value stored there throws
				// InvalidCastException.
				return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsBMINull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetBMINull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying BMI field.
		/// </summary>
		public static String FieldNameBMI
		{
			get
			{
				return "BMI";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_Calc_BodyfatRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_Calc_BodyfatRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_Calc_BodyfatRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_Calc_BodyfatRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_Calc_Bodyfat table.
		/// </summary>
		public static ReadEvent_Calc_BodyfatRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_Calc_Bodyfat"))
			{
				return null;
			}
			return new ReadEvent_Calc_BodyfatRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_Calc_Bodyfat";
			}
		}  



		/// <summary>
		/// Value of the underlying AthleteName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String AthleteName
		{
			get
			{
				// Field positions differ from class to class: AthleteName is index 0 here but
				// index 1 in ReadEvent_Calc_BMIRow, so indices cannot be copied between classes.
				return ((String)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying AthleteName field.
		/// </summary>
		public static String FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingEventDate field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingEventDateNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingEventDateNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public DateTime ReadingEventDate
		{
			get
			{
				return ((DateTime)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingEventDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingEventDateNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying ReadingEventDate field.
		/// </summary>
		public static String FieldNameReadingEventDate
		{
			get
			{
				return "ReadingEventDate";
			}
		}

		/// <summary>
		/// Value of the underlying Bodyfat field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsBodyfatNull() method to indicate if the 
		/// field value is DBNull. You can call SetBodyfatNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public float Bodyfat
		{
			get
			{
				// The cast unboxes to float, so the row's stored value must already be a float.
				return ((float)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsBodyfatNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetBodyfatNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying Bodyfat field.
		/// </summary>
		public static String FieldNameBodyfat
		{
			get
			{
				return "Bodyfat";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_ChartRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_ChartRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_ChartRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_ChartRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_Chart table.
		/// </summary>
		public static ReadEvent_ChartRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_Chart"))
			{
				return null;
			}
			return new ReadEvent_ChartRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_Chart";
			}
		}  



		/// <summary>
		/// Value of the underlying ReadingEventTakenKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingEventTakenKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingEventTakenKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int ReadingEventTakenKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingEventTakenKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingEventTakenKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying ReadingEventTakenKey field.
		/// </summary>
		public static String FieldNameReadingEventTakenKey
		{
			get
			{
				return "ReadingEventTakenKey";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String AthleteName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteNameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying AthleteName field.
		/// </summary>
		public static String FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}

		/// <summary>
		/// Value of the underlying EventStatusDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsEventStatusDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetEventStatusDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String EventStatusDesc
		{
			get
			{
				// This field is at index 2 in this row and is read with the same not-null accessor
				// as the other fields.
				return ((String)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsEventStatusDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetEventStatusDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying EventStatusDesc field.
		/// </summary>
		public static String FieldNameEventStatusDesc
		{
			get
			{
				return "EventStatusDesc";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingPlanName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingPlanNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingPlanNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String ReadingPlanName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingPlanNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingPlanNameNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying ReadingPlanName field.
		/// </summary>
		public static String FieldNameReadingPlanName
		{
			get
			{
				return "ReadingPlanName";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingTimingDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingTimingDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingTimingDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String ReadingTimingDesc
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingTimingDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingTimingDescNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the underlying ReadingTimingDesc field.
		/// </summary>
		public static String FieldNameReadingTimingDesc
		{
			get
			{
				return "ReadingTimingDesc";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingTypeDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingTypeDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingTypeDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String ReadingTypeDesc
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingTypeDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the underlying ReadingTypeDesc field.
		/// </summary>
		public static String FieldNameReadingTypeDesc
		{
			get
			{
				return "ReadingTypeDesc";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingEventDate field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingEventDateNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingEventDateNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public DateTime ReadingEventDate
		{
			get
			{
				return ((DateTime)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingEventDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingEventDateNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Name of the underlying ReadingEventDate field.
		/// </summary>
		public static String FieldNameReadingEventDate
		{
			get
			{
				return "ReadingEventDate";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingValue field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingValueNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingValueNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public decimal ReadingValue
		{
			get
			{
				// The cast unboxes to decimal, so the stored value must be a decimal; this differs
				// from the float readings in the BMI and Bodyfat rows.
				return ((decimal)(this._c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(7, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingValueNull()
		{
			return this._c1DataRow.IsFieldValueNull(7);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingValueNull()
		{
			this._c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Name of the underlying ReadingValue field.
		/// </summary>
		public static String FieldNameReadingValue
		{
			get
			{
				return "ReadingValue";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_Event_InfoRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_Event_InfoRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_Event_InfoRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_Event_InfoRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_Event_Info table.
		/// </summary>
		public static ReadEvent_Event_InfoRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_Event_Info"))
			{
				return null;
			}
			return new ReadEvent_Event_InfoRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_Event_Info";
			}
		}  



		/// <summary>
		/// Value of the underlying ReadingEventKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingEventKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingEventKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int ReadingEventKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingEventKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingEventKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying ReadingEventKey field.
		/// </summary>
		public static String FieldNameReadingEventKey
		{
			get
			{
				return "ReadingEventKey";
			}
		}

		/// <summary>
		/// Value of the underlying Plan_Day_Name field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsPlan_Day_NameNull() method to indicate if the 
		/// field value is DBNull. You can call SetPlan_Day_NameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String Plan_Day_Name
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsPlan_Day_NameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetPlan_Day_NameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying Plan_Day_Name field.
		/// </summary>
		public static String FieldNamePlan_Day_Name
		{
			get
			{
				// The store field name is "Plan Day Name" with spaces, so it does not match the
				// property identifier Plan_Day_Name.
				return "Plan Day Name";
			}
		}

		/// <summary>
		/// Returns the object corresponding to the parent row in the ReadingEvents table
		/// that is related to the current ReadEvent_Event_InfoRow object.
		/// </summary>
		/// <returns>A ReadingEventsRow object, or null if the parent row is null.</returns>
		public ReadingEventsRow GetReadingEventsRow()
		{
			// The relation is named from the parent side, "ReadingEvents - ReadEvent_Event_Info",
			// so the parent table comes first in the string.
			C1DataRow parentRow = this._c1DataRow.GetParentRow("ReadingEvents - ReadEvent_Event_Info");
			// A row with no matching parent returns null rather than a wrapper around a null row.
			return parentRow == null ? null : new ReadingEventsRow(parentRow);
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The Read_UOMclassRow class instances behave like data pointers into the underlying C1DataTable.
	/// The Read_UOMclassRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class Read_UOMclassRow
	{
		private C1DataRow _c1DataRow;

		internal Read_UOMclassRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the Read_UOMclass table.
		/// </summary>
		public static Read_UOMclassRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "Read_UOMclass"))
			{
				return null;
			}
			return new Read_UOMclassRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "Read_UOMclass";
			}
		}  



		/// <summary>
		/// Value of the underlying UOMClassKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsUOMClassKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetUOMClassKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int UOMClassKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetUOMClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying UOMClassKey field.
		/// </summary>
		public static String FieldNameUOMClassKey
		{
			get
			{
				return "UOMClassKey";
			}
		}

		/// <summary>
		/// Value of the underlying UOMClassDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsUOMClassDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetUOMClassDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String UOMClassDesc
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsUOMClassDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetUOMClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying UOMClassDesc field.
		/// </summary>
		public static String FieldNameUOMClassDesc
		{
			get
			{
				return "UOMClassDesc";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The Read_UOMRow class instances behave like data pointers into the underlying C1DataTable.
	/// The Read_UOMRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class Read_UOMRow
	{
		private C1DataRow _c1DataRow;

		internal Read_UOMRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the Read_UOM table.
		/// </summary>
		public static Read_UOMRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "Read_UOM"))
			{
				return null;
			}
			return new Read_UOMRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "Read_UOM";
			}
		}  



		/// <summary>
		/// Value of the underlying UOMmetricKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsUOMmetricKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetUOMmetricKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int UOMmetricKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsUOMmetricKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetUOMmetricKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying UOMmetricKey field.
		/// </summary>
		public static String FieldNameUOMmetricKey
		{
			get
			{
				return "UOMmetricKey";
			}
		}

		/// <summary>
		/// Value of the underlying UOMDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsUOMDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetUOMDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String UOMDesc
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsUOMDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetUOMDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying UOMDesc field.
		/// </summary>
		public static String FieldNameUOMDesc
		{
			get
			{
				return "UOMDesc";
			}
		}

		/// <summary>
		/// Value of the underlying UOMClassDesc field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsUOMClassDescNull() method to indicate if the 
		/// field value is DBNull. You can call SetUOMClassDescNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String UOMClassDesc
		{
			get
			{
				// UOMClassDesc is at index 2 in this row and at index 1 in Read_UOMclassRow.
				return ((String)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsUOMClassDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetUOMClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying UOMClassDesc field.
		/// </summary>
		public static String FieldNameUOMClassDesc
		{
			get
			{
				return "UOMClassDesc";
			}
		}

		/// <summary>
		/// Value of the underlying Description field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsDescriptionNull() method to indicate if the 
		/// field value is DBNull. You can call SetDescriptionNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String Description
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsDescriptionNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetDescriptionNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying Description field.
		/// </summary>
		public static String FieldNameDescription
		{
			get
			{
				return "Description";
			}
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The AthleteReadingPlansRow class instances behave like data pointers into the underlying C1DataTable.
	/// The AthleteReadingPlansRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class AthleteReadingPlansRow
	{
		private C1DataRow _c1DataRow;

		internal AthleteReadingPlansRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the AthleteReadingPlans table.
		/// </summary>
		public static AthleteReadingPlansRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "AthleteReadingPlans"))
			{
				return null;
			}
			return new AthleteReadingPlansRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "AthleteReadingPlans";
			}
		}  



		/// <summary>
		/// Value of the underlying AthleteReadingPlanKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteReadingPlanKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteReadingPlanKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int AthleteReadingPlanKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteReadingPlanKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteReadingPlanKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying AthleteReadingPlanKey field.
		/// </summary>
		public static String FieldNameAthleteReadingPlanKey
		{
			get
			{
				return "AthleteReadingPlanKey";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingPlanKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingPlanKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingPlanKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int ReadingPlanKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingPlanKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingPlanKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying ReadingPlanKey field.
		/// </summary>
		public static String FieldNameReadingPlanKey
		{
			get
			{
				return "ReadingPlanKey";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int AthleteKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying AthleteKey field.
		/// </summary>
		public static String FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}

		/// <summary>
		/// Value of the underlying ActiveFlag field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsActiveFlagNull() method to indicate if the 
		/// field value is DBNull. You can call SetActiveFlagNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public bool ActiveFlag
		{
			get
			{
				// Unlike the other properties, this reads through the row indexer rather than
				// GetFieldValueNotNull, so a DBNull value reaches the bool cast directly; check
				// IsActiveFlagNull() before reading when the column can be null.
				return ((bool)(this._c1DataRow[3]));
			}
			set
			{
				// The setter writes through the indexer as well, while the other setters in this
				// file call SetFieldValue.
				this._c1DataRow[3] = value;
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying ActiveFlag field.
		/// </summary>
		public static String FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Value of the underlying Notes field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsNotesNull() method to indicate if the 
		/// field value is DBNull. You can call SetNotesNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String Notes
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the underlying Notes field.
		/// </summary>
		public static String FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}

		/// <summary>
		/// Returns the object corresponding to the parent row in the ReadingPlans table
		/// that is related to the current AthleteReadingPlansRow object.
		/// </summary>
		/// <returns>A ReadingPlansRow object, or null if the parent row is null.</returns>
		public ReadingPlansRow GetReadingPlansRow()
		{
			// The relation name lists the parent table ReadingPlans first, matching the way
			// relation names are formed in this file.
			C1DataRow parentRow = this._c1DataRow.GetParentRow("ReadingPlans - AthleteReadingPlans");
			// A missing parent yields null, so callers must test the result before using it.
			return parentRow == null ? null : new ReadingPlansRow(parentRow);
		}
	}

	/// <summary>
	/// This file contains C1DataRow classes used to access rows found in C1DataTable instances.
	/// </summary>
	/// <remarks>
	/// The ReadEvent_PlanDayRow class instances behave like data pointers into the underlying C1DataTable.
	/// The ReadEvent_PlanDayRow class properties are used to get and set values in the underlying C1DataRow.
	/// </remarks>
	public class ReadEvent_PlanDayRow
	{
		private C1DataRow _c1DataRow;

		internal ReadEvent_PlanDayRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns an instance of the object from the underlying C1DataRow, or null if the C1DataRow 
		/// is null or does not represent a row belonging to the ReadEvent_PlanDay table.
		/// </summary>
		public static ReadEvent_PlanDayRow Obj(C1DataRow c1DataRow)
		{
			if (c1DataRow == null || ! c1DataRow.CheckFullRowsetName("", "ReadEvent_PlanDay"))
			{
				return null;
			}
			return new ReadEvent_PlanDayRow(c1DataRow);
		}

		/// <summary>
		/// Provides direct access to the underlying C1DataRow. This value may be null.
		/// </summary>
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		/// <summary>
		/// Name of the table in the underlying data store.
		/// </summary>
		public static String TableName
		{
			get
			{
				return "ReadEvent_PlanDay";
			}
		}  



		/// <summary>
		/// Value of the underlying ReadingPlanDayKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingPlanDayKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingPlanDayKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int ReadingPlanDayKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingPlanDayKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingPlanDayKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the underlying ReadingPlanDayKey field.
		/// </summary>
		public static String FieldNameReadingPlanDayKey
		{
			get
			{
				return "ReadingPlanDayKey";
			}
		}

		/// <summary>
		/// Value of the underlying ReadingPlanName field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReadingPlanNameNull() method to indicate if the 
		/// field value is DBNull. You can call SetReadingPlanNameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String ReadingPlanName
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReadingPlanNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReadingPlanNameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the underlying ReadingPlanName field.
		/// </summary>
		public static String FieldNameReadingPlanName
		{
			get
			{
				return "ReadingPlanName";
			}
		}

		/// <summary>
		/// Value of the underlying DayNbr field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsDayNbrNull() method to indicate if the 
		/// field value is DBNull. You can call SetDayNbrNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int DayNbr
		{
			get
			{
				// DayNbr is unboxed to int, so the stored value must already be an int.
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsDayNbrNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetDayNbrNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the underlying DayNbr field.
		/// </summary>
		public static String FieldNameDayNbr
		{
			get
			{
				return "DayNbr";
			}
		}

		/// <summary>
		/// Value of the underlying Reading_Plan_Name field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsReading_Plan_NameNull() method to indicate if the 
		/// field value is DBNull. You can call SetReading_Plan_NameNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public String Reading_Plan_Name
		{
			get
			{
				return ((String)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsReading_Plan_NameNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetReading_Plan_NameNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the underlying Reading_Plan_Name field.
		/// </summary>
		public static String FieldNameReading_Plan_Name
		{
			get
			{
				// The store field name is "Reading Plan Name" with spaces, which keeps it distinct
				// from the ReadingPlanName field at index 1 in the same row.
				return "Reading Plan Name";
			}
		}

		/// <summary>
		/// Value of the underlying AthleteKey field.
		/// </summary>
		/// <remarks>
		/// This property has a corresponding IsAthleteKeyNull() method to indicate if the 
		/// field value is DBNull. You can call SetAthleteKeyNull() to set the
		/// field value to DBNull.
		/// </remarks>
		public int AthleteKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Indicator of whether the field value is DBNull.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the field value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the underlying AthleteKey field.
		/// </summary>
		public static String FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}

		/// <summary>
		/// Returns the object corresponding to the parent row in the ReadEvent_Athlete_Info table
		/// that is related to the current ReadEvent_PlanDayRow object.
		/// </summary>
		/// <returns>A ReadEvent_Athlete_InfoRow object, or null if the parent row is null.</returns>
		public ReadEvent_Athlete_InfoRow GetReadEvent_Athlete_InfoRow()
		{
			// This is the same relation string that ReadEvent_Athlete_InfoRow uses to find its
			// children, so the two navigations stay consistent only while both strings match.
			C1DataRow parentRow = this._c1DataRow.GetParentRow("ReadEvent_Athlete_Info - ReadEvent_PlanDay");
			// A plan-day row with no athlete-info parent returns null.
			return parentRow == null ? null : new ReadEvent_Athlete_InfoRow(parentRow);
		}
	}
  }
