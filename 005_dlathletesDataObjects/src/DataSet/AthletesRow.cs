/*
 * Wraps one C1DataRow of the Athletes rowset in the DataSet schema and exposes eleven columns by
 * ordinals 0 to 10, each with a typed getter and setter plus null test and null set helpers. It
 * sits in the middle of the relation graph. GetAth_UOMclassesRow climbs to the unit class through
 * a name owned by Ath_UOMclassesRow, and six Get...Rows methods descend to child rowsets through
 * relation names declared here. The child classes read these names when walking back up, so each
 * string serves both directions. All child lookups share one wrapping loop that returns an array,
 * empty when there are no children.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.DataSet
{
	public class AthletesRow
	{
		private C1DataRow _c1DataRow;

		internal AthletesRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Null comes back for a null row and for any row whose full rowset name is not
		/// DataSet/Athletes. The internal constructor, used by the relation methods, skips this
		/// check.
		/// </summary>
		public static AthletesRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("DataSet","Athletes"))
				 ? new AthletesRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "Athletes"; } }	

		public Int32 AthleteKey
		{
			get
			{
				// Unboxing with (Int32) requires the field to hold a boxed Int32; a boxed Int64
				// would throw InvalidCastException.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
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

		public static string FieldNameAthleteKey{ get { return "AthleteKey"; } }
		

		public string AthleteName
		{
			get
			{
				// A null reference passes through a string cast, unlike the value-type casts used
				// for the other columns.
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

		public static string FieldNameAthleteName{ get { return "AthleteName"; } }
		

		public Boolean AthleteActiveFlag
		{
			get
			{
				// Boolean is a value type, so the cast unboxes and needs a boxed Boolean exactly.
				// Use IsAthleteActiveFlagNull to detect a null column.
				return (Boolean)_c1DataRow.GetFieldValueNotNull(2);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsAthleteActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetAthleteActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameAthleteActiveFlag{ get { return "AthleteActiveFlag"; } }
		

		public Int32 SexKey
		{
			get
			{
				// Ordinals are positional, so SexKey at 3 and BodyTypeKey at 4 depend on the
				// rowset's column order. Reordering columns would make these properties read the
				// wrong fields without any compile error.
				return (Int32)_c1DataRow.GetFieldValueNotNull(3);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsSexKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSexKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSexKey{ get { return "SexKey"; } }
		

		public Int32 BodyTypeKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(4);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsBodyTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetBodyTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameBodyTypeKey{ get { return "BodyTypeKey"; } }
		

		public DateTime DOB
		{
			get
			{
				// The DateTime unboxing requires a boxed DateTime. Other date representations,
				// such as a string, throw InvalidCastException.
				return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsDOBNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDOBNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDOB{ get { return "DOB"; } }
		

		public Int32 UOMClassKey
		{
			get
			{
				// Ordinal 6 holds the key that GetAth_UOMclassesRow follows to the parent unit
				// class through the Ath_UOMclasses - Athletes relation.
				return (Int32)_c1DataRow.GetFieldValueNotNull(6);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameUOMClassKey{ get { return "UOMClassKey"; } }
		

		public Int32 BodyTypeEKey
		{
			get
			{
				// BodyTypeEKey at 7 is a separate column from BodyTypeKey at 4, and each property
				// reads only its own ordinal.
				return (Int32)_c1DataRow.GetFieldValueNotNull(7);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsBodyTypeEKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetBodyTypeEKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameBodyTypeEKey{ get { return "BodyTypeEKey"; } }
		

		public Int32 UserKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(8);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsUserKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetUserKeyNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameUserKey{ get { return "UserKey"; } }
		

		public Boolean DefaultFlag
		{
			get
			{
				// DefaultFlag at 9 is unboxed like AthleteActiveFlag and carries the same
				// exact-type requirement.
				return (Boolean)_c1DataRow.GetFieldValueNotNull(9);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsDefaultFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetDefaultFlagNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameDefaultFlag{ get { return "DefaultFlag"; } }
		

		public Int32 BloodTypeKey
		{
			get
			{
				// BloodTypeKey at ordinal 10 is the last column. The field indexes here run 0 to
				// 10 with no gaps.
				return (Int32)_c1DataRow.GetFieldValueNotNull(10);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameBloodTypeKey{ get { return "BloodTypeKey"; } }
		
		
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// The relation string comes from Ath_UOMclassesRow, which also uses it in
			// GetAthletesRows. A missing parent gives null.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Athletes);
			return ((c1DataRow == null) ? null : new Ath_UOMclassesRow(c1DataRow));
		}
		
		public AthleteImagesRow[] GetAthleteImagesRows()
		{
			// Each child row is wrapped with the internal constructor in the order GetChildRows
			// returns it. For an athlete with no images, count is 0, the loop is skipped and a
			// zero-length array is returned.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteImages);
			int count = c1DataRows.Length;
			var returnRows = new AthleteImagesRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteImagesRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		/// <summary>
		/// AthleteImagesRow.GetAthletesRow reads this property, so changing the text affects both
		/// directions of navigation.
		/// </summary>
		public static string RelationNameAthletes___AthleteImages{ get { return "Athletes - AthleteImages"; } }

		public AthleteActivityPlansRow[] GetAthleteActivityPlansRows()
		{
			// Same wrapping loop as GetAthleteImagesRows, over the AthleteActivityPlans relation.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteActivityPlans);
			int count = c1DataRows.Length;
			var returnRows = new AthleteActivityPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteActivityPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAthletes___AthleteActivityPlans{ get { return "Athletes - AthleteActivityPlans"; } }

		public AthleteAllergiesRow[] GetAthleteAllergiesRows()
		{
			// Same pattern for the AthleteAllergies relation. The array length equals the number
			// of child rows found.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteAllergies);
			int count = c1DataRows.Length;
			var returnRows = new AthleteAllergiesRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteAllergiesRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAthletes___AthleteAllergies{ get { return "Athletes - AthleteAllergies"; } }

		public AthleteConditionPlansRow[] GetAthleteConditionPlansRows()
		{
			// Same pattern for the AthleteConditionPlans relation.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteConditionPlans);
			int count = c1DataRows.Length;
			var returnRows = new AthleteConditionPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteConditionPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAthletes___AthleteConditionPlans{ get { return "Athletes - AthleteConditionPlans"; } }

		public AthleteMealPlansRow[] GetAthleteMealPlansRows()
		{
			// Same pattern for the AthleteMealPlans relation.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteMealPlans);
			int count = c1DataRows.Length;
			var returnRows = new AthleteMealPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteMealPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAthletes___AthleteMealPlans{ get { return "Athletes - AthleteMealPlans"; } }

		public AthleteReadingPlansRow[] GetAthleteReadingPlansRows()
		{
			// Same pattern for the AthleteReadingPlans relation.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteReadingPlans);
			int count = c1DataRows.Length;
			var returnRows = new AthleteReadingPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteReadingPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAthletes___AthleteReadingPlans{ get { return "Athletes - AthleteReadingPlans"; } }

		public AthleteSupplementPlansRow[] GetAthleteSupplementPlansRows()
		{
			// Same pattern for the AthleteSupplementPlans relation.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteSupplementPlans);
			int count = c1DataRows.Length;
			var returnRows = new AthleteSupplementPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthleteSupplementPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		/// <summary>
		/// Its text matches the literal that AthleteSupplementPlansRow in ds_athletes passes to
		/// GetParentRow, although that file does not reference this property.
		/// </summary>
		public static string RelationNameAthletes___AthleteSupplementPlans{ get { return "Athletes - AthleteSupplementPlans"; } }}
}
