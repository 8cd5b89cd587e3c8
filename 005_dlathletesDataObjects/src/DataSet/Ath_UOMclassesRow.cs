/*
 * Wraps one C1DataRow of the Ath_UOMclasses rowset in the DataSet schema and exposes its key and
 * description at ordinals 0 and 1. It also owns the three relation names that make it the parent
 * of Ath_ReadingPlans, Ath_fitnessplans and Athletes rows. Those child classes read the same
 * static strings to walk back up, so editing one string changes navigation in both directions.
 * Each Get...Rows method turns one relation's child rows into an array of typed wrappers.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.DataSet
{
	public class Ath_UOMclassesRow
	{
		private C1DataRow _c1DataRow;

		internal Ath_UOMclassesRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Yields null for a null row and for any row whose full rowset name is not
		/// DataSet/Ath_UOMclasses.
		/// </summary>
		public static Ath_UOMclassesRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("DataSet","Ath_UOMclasses"))
				 ? new Ath_UOMclassesRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "Ath_UOMclasses"; } }	

		public Int32 UOMClassKey
		{
			get
			{
				// Ordinal 0 is the only link between this property and its column, so the ordinals
				// must follow the rowset's column order. The FieldName... strings are not used for
				// access.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameUOMClassKey{ get { return "UOMClassKey"; } }
		

		public string UOMClassDesc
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

		public bool IsUOMClassDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetUOMClassDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameUOMClassDesc{ get { return "UOMClassDesc"; } }

		
		public Ath_ReadingPlansRow[] GetAth_ReadingPlansRows()
		{
			// Child rows are wrapped through the internal constructor in the order GetChildRows
			// returns them. A class with no reading plans gives count 0, the loop is skipped and a
			// zero-length array comes back.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_ReadingPlans);
			int count = c1DataRows.Length;
			var returnRows = new Ath_ReadingPlansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new Ath_ReadingPlansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		/// <summary>
		/// Ath_ReadingPlansRow.GetAth_UOMclassesRow also reads this property, so changing the text
		/// redirects navigation in both directions at once.
		/// </summary>
		public static string RelationNameAth_UOMclasses___Ath_ReadingPlans{ get { return "Ath_UOMclasses - Ath_ReadingPlans"; } }

		public Ath_fitnessplansRow[] GetAth_fitnessplansRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_fitnessplans);
			int count = c1DataRows.Length;
			var returnRows = new Ath_fitnessplansRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new Ath_fitnessplansRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		/// <summary>
		/// Shared with Ath_fitnessplansRow.GetAth_UOMclassesRow for the upward lookup.
		/// </summary>
		public static string RelationNameAth_UOMclasses___Ath_fitnessplans{ get { return "Ath_UOMclasses - Ath_fitnessplans"; } }

		/// <summary>
		/// Same wrapping loop as the other child lookups, over the relation that
		/// AthletesRow.GetAth_UOMclassesRow uses to find an athlete's unit class.
		/// </summary>
		public AthletesRow[] GetAthletesRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(dl_athletes.DataObjects.DataSet.Ath_UOMclassesRow.RelationNameAth_UOMclasses___Athletes);
			int count = c1DataRows.Length;
			var returnRows = new AthletesRow[count];
			for ( int idx = 0; idx < count; idx++ )
			{
				returnRows[idx] = new AthletesRow(c1DataRows[idx]);
			}
			return returnRows;
		}

		public static string RelationNameAth_UOMclasses___Athletes{ get { return "Ath_UOMclasses - Athletes"; } }}
}
