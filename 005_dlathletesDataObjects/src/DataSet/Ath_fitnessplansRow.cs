/*
 * Wraps one C1DataRow of the DataSet schema's Ath_fitnessplans rowset. ConditionPlanKey,
 * ConditionPlanName and UOMClassKey are exposed by ordinals 0 to 2, each with null test and null
 * set helpers. Obj accepts only rows whose full rowset name matches, and GetAth_UOMclassesRow
 * reaches the parent unit class through the relation name defined on Ath_UOMclassesRow.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.DataSet
{
	public class Ath_fitnessplansRow
	{
		private C1DataRow _c1DataRow;

		internal Ath_fitnessplansRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// A null row or a row from a different rowset gives null, not an exception.
		/// </summary>
		public static Ath_fitnessplansRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("DataSet","Ath_fitnessplans"))
				 ? new Ath_fitnessplansRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "Ath_fitnessplans"; } }	

		public Int32 ConditionPlanKey
		{
			get
			{
				// Unboxing to Int32 requires a boxed Int32 exactly; any other boxed numeric type
				// throws InvalidCastException.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsConditionPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetConditionPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameConditionPlanKey{ get { return "ConditionPlanKey"; } }
		

		public string ConditionPlanName
		{
			get
			{
				// A string cast lets a null reference through unchanged, unlike the Int32 casts.
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsConditionPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetConditionPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameConditionPlanName{ get { return "ConditionPlanName"; } }
		

		public Int32 UOMClassKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameUOMClassKey{ get { return "UOMClassKey"; } }
		
		
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// Uses the same relation string as Ath_UOMclassesRow.GetAth_fitnessplansRows; with no
			// parent it returns null, otherwise the parent is wrapped directly.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_fitnessplans);
			return ((c1DataRow == null) ? null : new Ath_UOMclassesRow(c1DataRow));
		}
	}
}
