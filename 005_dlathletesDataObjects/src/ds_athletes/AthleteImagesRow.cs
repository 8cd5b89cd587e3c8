/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset AthleteImages. Six columns map by
 * position to typed properties: two int keys, a byte array, a DateTime and two strings. Each
 * column has an Is...Null test and a Set...Null method, and GetAthletesRow follows the named
 * relation to the owning athlete. Obj is the checked way in; AthletesRow.GetAthleteImagesRows uses
 * the internal constructor. Every setter writes into the shared row immediately.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthleteImagesRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal AthleteImagesRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// A null or wrong-rowset row gives null, never an exception, so the result must be checked
        /// before use.
        /// </summary>
        public static AthleteImagesRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"AthleteImages") == false)) {
                return null;
            }
            return new AthleteImagesRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "AthleteImages";
            }
        }
        
        public int AthleteImageKey {
            get {
                // Column 0 is read and cast to int, and the cast needs the stored value to be an
                // int. Reordering or retyping the rowset columns still compiles but fails only at
                // run time.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteImageKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteImageKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteImageKey {
            get {
                return "AthleteImageKey";
            }
        }
        
        public int AthleteKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        public byte[] Image {
            get {
                // Column 2 holds the image bytes. The getter casts whatever the row returns to
                // byte[], and the setter passes the array to SetFieldValue as given.
                return ((byte[])(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsImageNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetImageNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameImage {
            get {
                return "Image";
            }
        }
        
        public System.DateTime ImageDate {
            get {
                // Column 3 is cast to System.DateTime, a value type, so a stored value that is not
                // a DateTime fails the cast at run time. IsImageDateNull lets a caller test the
                // field first.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsImageDateNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetImageDateNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameImageDate {
            get {
                return "ImageDate";
            }
        }
        
        public string ImageName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsImageNameNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetImageNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameImageName {
            get {
                return "ImageName";
            }
        }
        
        public string Notes {
            get {
                // Notes is at index 5 here, unlike the plan row classes where Notes sits at index
                // 4. The index cannot be copied between classes.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsNotesNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetNotesNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        public AthletesRow GetAthletesRow() {
            // The relation string must equal AthletesRow.RelationNameAthletes___AthleteImages.
            // Returns null when the image row has no parent, otherwise a new wrapper on each call.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Athletes - AthleteImages");
            AthletesRow returnValue;
            if ((parentRow == null)) {
                returnValue = null;
            }
            else {
                returnValue = new AthletesRow(parentRow);
            }
            return returnValue;
        }
    }
}
