/*
 * Wraps one C1DataRow of the AthleteImages rowset in the DataSet schema and exposes six columns by
 * ordinals 0 to 5: two integer keys, the image bytes, a date and two strings. Obj guards wrapping
 * with a rowset-name check, and the internal constructor is used when the row's rowset is already
 * known. AthleteKey ties the row to its athlete, and GetAthletesRow walks that link through the
 * relation name AthletesRow defines. AthletesRow.GetAthleteImagesRows walks the same relation
 * downward.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.DataSet
{
	public class AthleteImagesRow
	{
		private C1DataRow _c1DataRow;

		internal AthleteImagesRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null unless the row is non-null and its full rowset name is
		/// DataSet/AthleteImages.
		/// </summary>
		public static AthleteImagesRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("DataSet","AthleteImages"))
				 ? new AthleteImagesRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "AthleteImages"; } }	

		public Int32 AthleteImageKey
		{
			get
			{
				// The (Int32) unboxing throws InvalidCastException if the field holds any boxed
				// type other than Int32.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteImageKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteImageKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteImageKey{ get { return "AthleteImageKey"; } }
		

		public Int32 AthleteKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(1);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteKey{ get { return "AthleteKey"; } }
		

		public Byte[] Image
		{
			get
			{
				// A (Byte[]) cast of a non-array object throws InvalidCastException. Unlike the
				// Int32 and DateTime casts, it passes a null reference through unchanged.
				return (Byte[])_c1DataRow.GetFieldValueNotNull(2);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsImageNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetImageNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameImage{ get { return "Image"; } }
		

		public DateTime ImageDate
		{
			get
			{
				// DateTime is a value type, so the cast unboxes and needs a boxed DateTime. Use
				// IsImageDateNull to detect a null column.
				return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsImageDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetImageDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameImageDate{ get { return "ImageDate"; } }
		

		public string ImageName
		{
			get
			{
				// Ordinal 4 must stay in step with the rowset's column order, and the same applies
				// to Notes at 5.
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsImageNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetImageNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameImageName{ get { return "ImageName"; } }
		

		public string Notes
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(5);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameNotes{ get { return "Notes"; } }
		
		
		public AthletesRow GetAthletesRow()
		{
			// The relation name belongs to AthletesRow, so upward and downward navigation share
			// one string. A missing parent yields null.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow(dl_athletes.DataObjects.DataSet.AthletesRow.RelationNameAthletes___AthleteImages);
			return ((c1DataRow == null) ? null : new AthletesRow(c1DataRow));
		}
	}
}
