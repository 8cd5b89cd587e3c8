/*
 * Wraps one C1DataRow from the Ath_ReadingPlans rowset of the DataSet schema and exposes its three
 * columns as typed properties, addressed by ordinals 0, 1 and 2. Obj checks the row's rowset name
 * before wrapping it, while the internal constructor wraps whatever row it is given. Each column
 * has a getter, a setter, an Is...Null test and a Set...Null call. GetAth_UOMclassesRow follows
 * UOMClassKey up to the parent row through a relation name that Ath_UOMclassesRow owns.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.DataSet
{
	public class Ath_ReadingPlansRow
	{
		private C1DataRow _c1DataRow;

		internal Ath_ReadingPlansRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row and also for a row from another rowset, such as an
		/// Ath_UOMclasses row. Callers must therefore null-check the result rather than expect an
		/// exception.
		/// </summary>
		public static Ath_ReadingPlansRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("DataSet","Ath_ReadingPlans"))
				 ? new Ath_ReadingPlansRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "Ath_ReadingPlans"; } }	

		public Int32 ReadingPlanKey
		{
			get
			{
				// The (Int32) unboxing needs the stored object to be exactly a boxed Int32; a
				// boxed Int16 or Int64 would raise InvalidCastException. Use IsReadingPlanKeyNull
				// to detect a null column.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsReadingPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingPlanKey{ get { return "ReadingPlanKey"; } }
		

		public string ReadingPlanName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingPlanName{ get { return "ReadingPlanName"; } }
		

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
			// The relation name is read from Ath_UOMclassesRow, so both directions use the one
			// string "Ath_UOMclasses - Ath_ReadingPlans". A missing parent yields null, and the
			// parent is wrapped without the Obj rowset check.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_ReadingPlans);
			return ((c1DataRow == null) ? null : new Ath_UOMclassesRow(c1DataRow));
		}
	}
}
