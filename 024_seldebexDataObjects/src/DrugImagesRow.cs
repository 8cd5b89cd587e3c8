/*****************************Imports and namespaces, if any from -Base.cs file***************************/

using System;

namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one DrugImages row. It holds a key, the owning drug's key, binary image
	/// data, a name and notes, and reaches the parent Drugs row through a relation.
	/// </summary>
	public class DrugImagesRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DrugImagesRow(C1.Data.C1DataRow dataRow) {
			// Stores the row as given; the rowset check lives only in Obj.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DrugImagesRow Obj(C1.Data.C1DataRow dataRow) {
			// Returns null when the row is null or its full rowset name is not "DrugImages".
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DrugImages")) ? null : new DrugImagesRow(dataRow);
		}
		/* Properties*/
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/*****************************Table and Field Names***************************/

		public static string TableName {
			get {
				// Must match the name Obj tests.
				return "DrugImages";
			}
		}
		/// <summary>
		/// The int unboxing needs a boxed int; test IsDrugImageKeyNull before reading a possibly
		/// empty column.
		/// </summary>
		public int DrugImageKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugImagesTable.FieldName.DrugImageKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugImagesTable.FieldName.DrugImageKey), value);
			}
		}
		public bool IsDrugImageKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageKey));
		}
		public void SetDrugImageKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageKey));
		}
		public static string FieldNameDrugImageKey {
			get {
				return "DrugImageKey";
			}
		}
		/// <summary>
		/// Holds the int that ties the image to its drug, read under the same unboxing rule.
		/// </summary>
		public int DrugKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugImagesTable.FieldName.DrugKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugImagesTable.FieldName.DrugKey), value);
			}
		}
		public bool IsDrugKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugImagesTable.FieldName.DrugKey));
		}
		public void SetDrugKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugImagesTable.FieldName.DrugKey));
		}
		public static string FieldNameDrugKey {
			get {
				return "DrugKey";
			}
		}
		/// <summary>
		/// The getter casts to a byte-array reference and throws InvalidCastException for any other
		/// stored type; the setter hands the array to the row.
		/// </summary>
		public Byte[] DrugImage {
			get {
				return (Byte[])(_c1DataRow.GetFieldValueNotNull(((int)DrugImagesTable.FieldName.DrugImage)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugImagesTable.FieldName.DrugImage), value);
			}
		}
		public bool IsDrugImageNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugImagesTable.FieldName.DrugImage));
		}
		public void SetDrugImageNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugImagesTable.FieldName.DrugImage));
		}
		public static string FieldNameDrugImage {
			get {
				return "DrugImage";
			}
		}
		/// <summary>
		/// Unlike ImageName in DisorderImagesRow, this name column is typed as string.
		/// </summary>
		public string DrugImageName {
			get {
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugImagesTable.FieldName.DrugImageName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugImagesTable.FieldName.DrugImageName), value);
			}
		}
		public bool IsDrugImageNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageName));
		}
		public void SetDrugImageNameNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageName));
		}
		public static string FieldNameDrugImageName {
			get {
				return "DrugImageName";
			}
		}
		public string DrugImageNotes {
			get {
				// The string cast throws if the column holds a non-string value.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugImagesTable.FieldName.DrugImageNotes)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugImagesTable.FieldName.DrugImageNotes), value);
			}
		}
		public bool IsDrugImageNotesNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageNotes));
		}
		public void SetDrugImageNotesNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugImagesTable.FieldName.DrugImageNotes));
		}
		public static string FieldNameDrugImageNotes {
			get {
				return "DrugImageNotes";
			}
		}

		/*****************************Relations***************************/

		public DrugsRow GetDrugsRow(){
			// Parent lookup through the relation "Drugs - DrugImages".
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Drugs - DrugImages");			
			// Null when no parent matches; otherwise DrugsRow is built directly, skipping its Obj
			// check.
			return (matchingDataRow == null ? null : new DrugsRow(matchingDataRow));
		}

	}
}
