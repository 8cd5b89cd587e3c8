/*
 * Typed wrappers over C1DataRow objects for four table views of the ds_SportConfig dataset:
 * Sports, SportTraining, SportTrainingImages and SportConfig_group. Each wrapper holds one row and
 * maps typed properties onto field ordinals, with paired IsXNull and SetXNull methods and static
 * name constants for the view, its fields and its relations. Callers get a wrapper from the static
 * Obj factory, which checks that the row belongs to the expected dataset and view. Navigation
 * methods then step down from Sports to its SportTraining children and from SportTraining to its
 * images, or back up to a parent, wrapping each related row through the internal constructor. Each
 * wrapper keeps no state beyond the wrapped row, so every read and write goes straight to that
 * row.
 */
namespace lanlalin.DataObjects.ds_SportConfig
{
	using System;

public class SportsRow	{
		/// <summary>
		/// The only state; every property, null check and navigation call goes through this row,
		/// and Row hands the same instance back to callers.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so code in this assembly, such as the navigation methods, can wrap rows
		/// reached through a relation without repeating the rowset check that Obj performs.
		/// </summary>
		internal SportsRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null instead of throwing when the row is null or when CheckFullRowsetName
		/// rejects the pair ds_SportConfig and Sports, so a row from any other view also yields
		/// null and callers must test the result.
		/// </summary>
		public static SportsRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_SportConfig", "Sports"))) ? null : new SportsRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		/// <summary>
		/// Static, so it is available without a row; it returns the same view name that Obj checks
		/// against.
		/// </summary>
		public static string TableViewName {
			get {
				return("Sports");
			}
		}

		/// <summary>
		/// Reads field ordinal 0 and unboxes it with a direct cast, so the stored object must be a
		/// boxed int, or InvalidCastException is thrown. The properties of this class address
		/// ordinals 0 to 2 by position, not by name, so reordering the view's columns makes each
		/// property address a different column.
		/// </summary>
		public int SportKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		/// <summary>
		/// An int getter has no value to return for null and an int setter cannot carry one, so the
		/// field's null state is read here and written through SetSportKeyNull.
		/// </summary>
		public bool IsSportKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportKey {
			get {
				return("SportKey");
			}
		}

		/// <summary>
		/// Casting a null reference to string yields null, whereas unboxing null to int or bool
		/// throws, so this getter and the int and bool getters behave differently on a null object.
		/// </summary>
		public string SportDesc {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSportDescNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetSportDescNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameSportDesc {
			get {
				return("SportDesc");
			}
		}

		/// <summary>
		/// The same field name sits at ordinal 2 here but at ordinal 3 in SportTrainingRow, so
		/// ordinals cannot be copied between wrappers; only the FieldName constants match.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsActiveFlagNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameActiveFlag {
			get {
				return("ActiveFlag");
			}
		}

		/// <summary>
		/// Fetches child rows through the relation named by RelationNameSports___SportTraining and
		/// wraps each one with the internal constructor, skipping Obj's rowset check. A new array
		/// is built on every call, in the order GetChildRows returns. With no children the loop
		/// does not run and a zero-length array is returned.
		/// </summary>
		public SportTrainingRow[] GetSportTrainingRows()	{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Sports - SportTraining");
            int length = childRows.Length;
            var array = new SportTrainingRow[length];
			for (int i = 0; i < length; i++) {
				array[i] = new SportTrainingRow(childRows[i]);
			}
			return(array);
		}
		/// <summary>
		/// Must stay identical to the literals in GetSportTrainingRows and
		/// SportTrainingRow.GetSportsRow, which repeat the string instead of reading this property.
		/// </summary>
		public static string RelationNameSports___SportTraining {
			get {
				return("Sports - SportTraining");
			}
		}
	}

/// <summary>
/// Wraps a SportTraining row, which sits between a Sports parent and SportTrainingImages children.
/// Its Obj, typed properties and null methods follow the same pattern as SportsRow.
/// </summary>
public class SportTrainingRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SportTrainingRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static SportTrainingRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_SportConfig", "SportTraining"))) ? null : new SportTrainingRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("SportTraining");
			}
		}

		public int SportTrainingKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSportTrainingKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportTrainingKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportTrainingKey {
			get {
				return("SportTrainingKey");
			}
		}

		/// <summary>
		/// Ordinal 1 here; this class only stores the value and does not use it to find or check
		/// the parent that GetSportsRow reaches through the relation.
		/// </summary>
		public int SportKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSportKeyNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetSportKeyNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameSportKey {
			get {
				return("SportKey");
			}
		}

		public string TrainingUnitName {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsTrainingUnitNameNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetTrainingUnitNameNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameTrainingUnitName {
			get {
				return("TrainingUnitName");
			}
		}

		public bool ActiveFlag {
			get {
				return ((bool) (_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()	{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetActiveFlagNull()	{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag {
			get {
				return("ActiveFlag");
			}
		}

		public string Notes {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsNotesNull()	{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetNotesNull()	{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameNotes {
			get {
				return("Notes");
			}
		}

		/// <summary>
		/// Shares its field name with the key at ordinal 0 of SportConfig_groupRow, but this class
		/// offers no method that reaches that row, so any match is made by callers.
		/// </summary>
		public int SportTrainingGroupKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsSportTrainingGroupKeyNull()	{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetSportTrainingGroupKeyNull()	{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameSportTrainingGroupKey {
			get {
				return("SportTrainingGroupKey");
			}
		}

		/// <summary>
		/// Walks up the same relation that SportsRow uses to reach its children. A row with no
		/// parent gives null rather than a wrapper around null.
		/// </summary>
		public SportsRow GetSportsRow()	{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Sports - SportTraining");
			return (parentRow == null) ? null : new SportsRow(parentRow);	
		}

		/// <summary>
		/// Same pattern as SportsRow.GetSportTrainingRows, over the SportTraining -
		/// SportTrainingImages relation; a training row with no images gives a zero-length array.
		/// </summary>
		public SportTrainingImagesRow[] GetSportTrainingImagesRows()	{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("SportTraining - SportTrainingImages");
            int length = childRows.Length;
            var array = new SportTrainingImagesRow[length];
			for (int i = 0; i < length; i++) {
				array[i] = new SportTrainingImagesRow(childRows[i]);
			}
			return(array);
		}
		public static string RelationNameSportTraining___SportTrainingImages {
			get {
				return("SportTraining - SportTrainingImages");
			}
		}
	}

/// <summary>
/// Wraps a SportTrainingImages row, the lowest level of the Sports, SportTraining and images chain,
/// and offers navigation only upward to its SportTraining parent.
/// </summary>
public class SportTrainingImagesRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SportTrainingImagesRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static SportTrainingImagesRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_SportConfig", "SportTrainingImages"))) ? null : new SportTrainingImagesRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("SportTrainingImages");
			}
		}

		public int SportTrainingImageKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSportTrainingImageKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportTrainingImageKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportTrainingImageKey {
			get {
				return("SportTrainingImageKey");
			}
		}

		public int SportTrainingKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSportTrainingKeyNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetSportTrainingKeyNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameSportTrainingKey {
			get {
				return("SportTrainingKey");
			}
		}

		/// <summary>
		/// Cast to Byte[], so a stored object of another runtime type throws InvalidCastException,
		/// while a null reference passes through as null.
		/// </summary>
		public Byte[] SportTrainingImage {
			get {
				return ((Byte[]) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsSportTrainingImageNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetSportTrainingImageNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameSportTrainingImage {
			get {
				return("SportTrainingImage");
			}
		}

		public string ImageName {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsImageNameNull()	{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetImageNameNull()	{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameImageName {
			get {
				return("ImageName");
			}
		}

		public string Notes {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsNotesNull()	{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetNotesNull()	{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameNotes {
			get {
				return("Notes");
			}
		}

		/// <summary>
		/// Uses the same relation literal as
		/// SportTrainingRow.RelationNameSportTraining___SportTrainingImages; returns null when the
		/// row has no parent.
		/// </summary>
		public SportTrainingRow GetSportTrainingRow()	{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SportTraining - SportTrainingImages");
			return (parentRow == null) ? null : new SportTrainingRow(parentRow);	
		}
	}

/// <summary>
/// Wraps a SportConfig_group row with two fields at ordinals 0 and 1. Unlike the other three
/// wrappers here, it has no relation methods.
/// </summary>
public class SportConfig_groupRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SportConfig_groupRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static SportConfig_groupRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_SportConfig", "SportConfig_group"))) ? null : new SportConfig_groupRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("SportConfig_group");
			}
		}

		public int SportTrainingGroupKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSportTrainingGroupKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportTrainingGroupKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportTrainingGroupKey {
			get {
				return("SportTrainingGroupKey");
			}
		}

		public string TrainingGroupDesc {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsTrainingGroupDescNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTrainingGroupDescNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameTrainingGroupDesc {
			get {
				return("TrainingGroupDesc");
			}
		}

	}
}
