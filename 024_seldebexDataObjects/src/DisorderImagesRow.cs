/*****************************Imports and namespaces, if any from -Base.cs file***************************/

using System;

namespace seldebex.DataObjects
{
	/// <summary>
	/// Wraps one C1DataRow from the DisorderImages rowset and exposes its columns as typed
	/// properties. Every read and write goes straight to the wrapped row, so the wrapper keeps no
	/// field values of its own.
	/// </summary>
	public class DisorderImagesRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DisorderImagesRow(C1.Data.C1DataRow dataRow) {
			// Unlike Obj, the constructor checks nothing, not even null.
			// DisordersRow.GetDisorderImagesRows calls it directly with rows the relation
			// returned.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DisorderImagesRow Obj(C1.Data.C1DataRow dataRow) {
			// Gives null for a null row, or for a row whose full rowset name is not
			// "DisorderImages". A row taken from the Disorders rowset, for example, yields null
			// here, while DisordersRow.Obj would wrap it.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DisorderImages")) ? null : new DisorderImagesRow(dataRow);
		}
		/* Properties*/
		public C1.Data.C1DataRow Row {
			get {
				// Hands back the same row instance the wrapper writes through, so callers can use
				// the C1 API on it directly.
				return _c1DataRow;
			}
		}

		/*****************************Table and Field Names***************************/

		public static string TableName {
			get {
				// The same literal that Obj passes to CheckFullRowsetName; change the two together
				// or Obj stops accepting the rows it should.
				return "DisorderImages";
			}
		}
		/// <summary>
		/// The getter unboxes whatever object the row returns into int, so the column must hold a
		/// boxed int or the cast throws InvalidCastException. IsDisorderImageKeyNull lets a caller
		/// test the column before reading it.
		/// </summary>
		public int DisorderImageKey {
			get {
				// The FieldName enum member is cast to int because the row's field accessors take
				// a column index, not a name.
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DisorderImagesTable.FieldName.DisorderImageKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisorderImagesTable.FieldName.DisorderImageKey), value);
			}
		}
		public bool IsDisorderImageKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderImageKey));
		}
		public void SetDisorderImageKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderImageKey));
		}
		/// <summary>
		/// The column name as text; nothing in this class ties it to the enum index the accessors
		/// use.
		/// </summary>
		public static string FieldNameDisorderImageKey {
			get {
				return "DisorderImageKey";
			}
		}
		public int DisorderKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DisorderImagesTable.FieldName.DisorderKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisorderImagesTable.FieldName.DisorderKey), value);
			}
		}
		public bool IsDisorderKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderKey));
		}
		public void SetDisorderKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderKey));
		}
		public static string FieldNameDisorderKey {
			get {
				return "DisorderKey";
			}
		}
		/// <summary>
		/// The getter casts to a byte-array reference, so a column holding any other type throws
		/// InvalidCastException instead of returning null.
		/// </summary>
		public Byte[] DisorderImage {
			get {
				return (Byte[])(_c1DataRow.GetFieldValueNotNull(((int)DisorderImagesTable.FieldName.DisorderImage)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisorderImagesTable.FieldName.DisorderImage), value);
			}
		}
		public bool IsDisorderImageNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderImage));
		}
		public void SetDisorderImageNull() {
			_c1DataRow.SetFieldValueNull(((int)DisorderImagesTable.FieldName.DisorderImage));
		}
		public static string FieldNameDisorderImage {
			get {
				return "DisorderImage";
			}
		}
		/// <summary>
		/// Read and written as int, so only whole numbers pass through this property.
		/// </summary>
		public int ImageName {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DisorderImagesTable.FieldName.ImageName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisorderImagesTable.FieldName.ImageName), value);
			}
		}
		public bool IsImageNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisorderImagesTable.FieldName.ImageName));
		}
		public void SetImageNameNull() {
			_c1DataRow.SetFieldValueNull(((int)DisorderImagesTable.FieldName.ImageName));
		}
		public static string FieldNameImageName {
			get {
				return "ImageName";
			}
		}

		/*****************************Relations***************************/

		public DisordersRow GetDisordersRow(){
			// Looks up the parent through the relation "Disorders - DisorderImages", the same name
			// DisordersRow uses to go from parent to children.
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Disorders - DisorderImages");			
			// With no matching parent the method returns null. Otherwise the parent is wrapped
			// with the internal constructor, which skips the rowset check that DisordersRow.Obj
			// makes.
			return (matchingDataRow == null ? null : new DisordersRow(matchingDataRow));
		}

	}
}
