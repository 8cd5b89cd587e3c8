/*
 * Holds one AthleteImages row and exposes its six positional columns as typed properties. These
 * are the image key, the owning athlete key, the raw image bytes, a date, a name and notes. Obj
 * checks that the row belongs to the AthleteImages rowset before wrapping it. Getters cast the
 * stored object to the column's type, and setters write straight back into the row. GetAthletesRow
 * resolves the owning athlete through a named relation.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteImagesRow {
		private C1DataRow _c1DataRow;


		internal AthleteImagesRow(C1DataRow tmp) {_c1DataRow = tmp;}

		public static AthleteImagesRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteImages")) {return null;} return new AthleteImagesRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteImages";}}
		public int AthleteImageKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteImageKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteImageKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteImageKey {get {return "AthleteImageKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public byte[] Image {
			// Image sits at ordinal 2 and is a reference cast. A stored value of another type
			// throws InvalidCastException, and a null object comes through as null.
			get {return (byte[])_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsImageNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetImageNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameImage {get {return "Image";}}
		public DateTime ImageDate {
			// ImageDate, ImageName and Notes are separate columns. Setting Image writes only
			// ordinal 2, so callers set the date and name themselves.
			get {return (DateTime)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsImageDateNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetImageDateNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameImageDate {get {return "ImageDate";}}
		public string ImageName {
			get {return (string)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsImageNameNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetImageNameNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameImageName {get {return "ImageName";}}
		public string Notes {
			get {return (string)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(5);}
		public void SetNotesNull() {_c1DataRow.SetFieldValueNull(5);}
		public static string FieldNameNotes {get {return "Notes";}}

		/// <summary>
		/// Returns null when the row has no parent through the Athletes relation.
		/// </summary>
		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteImages"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
