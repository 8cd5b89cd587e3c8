#pragma warning disable 1591
namespace lanlalin.DataObjects.ds_SportEvents {
    
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEventImages' rowset.
    ///</summary>
    public class SportEventImagesRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// This constructor does not validate the row. It is used only for rows already known to
        /// belong to this rowset, such as those reached through relations.
        /// </summary>
        internal SportEventImagesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEventImagesRow Obj(C1.Data.C1DataRow row) {
            // Obj is the checked way to wrap a row. A null row, or a row from any rowset other
            // than ds_SportEvents.SportEventImages, yields null. The internal constructor skips
            // this check.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEventImages") == false)) {
                return null;
            }
            return new SportEventImagesRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEventImages' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEventImages";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventImageKey' value.
        ///</summary>
        public int SportEventImageKey {
            get {
                // Fields are read by position, not by name. Index 0 must stay the first column of
                // the rowset, or every accessor here reads the wrong field.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                // The setter writes at index 0 without checks. To store null, use
                // SetSportEventImageKeyNull, because an int cannot carry null.
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventImageKey' value is null.
        ///</summary>
        public bool IsSportEventImageKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportEventImageKey' value to null.
        ///</summary>
        public void SetSportEventImageKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventImageKey'.
        ///</summary>
        public static string FieldNameSportEventImageKey {
            get {
                return "SportEventImageKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventKey' value.
        ///</summary>
        public int SportEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventKey' value is null.
        ///</summary>
        public bool IsSportEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'SportEventKey' value to null.
        ///</summary>
        public void SetSportEventKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventKey'.
        ///</summary>
        public static string FieldNameSportEventKey {
            get {
                return "SportEventKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventImage' value.
        ///</summary>
        public byte[] SportEventImage {
            get {
                // The value is cast straight to byte[], so the field must hold a binary value.
                // Call IsSportEventImageNull before reading it.
                return ((byte[])(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventImage' value is null.
        ///</summary>
        public bool IsSportEventImageNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        ///Sets the 'SportEventImage' value to null.
        ///</summary>
        public void SetSportEventImageNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventImage'.
        ///</summary>
        public static string FieldNameSportEventImage {
            get {
                return "SportEventImage";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'ImageName' value.
        ///</summary>
        public string ImageName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'ImageName' value is null.
        ///</summary>
        public bool IsImageNameNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        ///Sets the 'ImageName' value to null.
        ///</summary>
        public void SetImageNameNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        ///Represent the field name 'ImageName'.
        ///</summary>
        public static string FieldNameImageName {
            get {
                return "ImageName";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Notes' value.
        ///</summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Notes' value is null.
        ///</summary>
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        ///Sets the 'Notes' value to null.
        ///</summary>
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        ///Represent the field name 'Notes'.
        ///</summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        ///This method returns the parent row of the current row.
        ///Parent rowset name is: 'SportEvents'
        ///</summary>
        public SportEventsRow GetSportEventsRow() {
            // The relation name is the text "Parent - Child", with spaces around the dash. It must
            // match the schema's relation name exactly.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("SportEvents - SportEventImages");
            // A row with no matching parent yields null, not an exception, so callers must check
            // the result.
            if ((parentRow == null)) {
                return null;
            }
            return new SportEventsRow(parentRow);
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEvent_status' rowset.
    ///</summary>
    public class SportEvent_statusRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_statusRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEvent_statusRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null rather than a wrapper over the
            // wrong columns.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEvent_status") == false)) {
                return null;
            }
            return new SportEvent_statusRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEvent_status' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEvent_status";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'EvenStatusKey' value.
        ///</summary>
        public int EvenStatusKey {
            get {
                // This is the key column at position 0. The int cast cannot represent null, so
                // check IsEvenStatusKeyNull first when the value may be missing.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'EvenStatusKey' value is null.
        ///</summary>
        public bool IsEvenStatusKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'EvenStatusKey' value to null.
        ///</summary>
        public void SetEvenStatusKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'EvenStatusKey'.
        ///</summary>
        public static string FieldNameEvenStatusKey {
            get {
                return "EvenStatusKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'EventStatusDesc' value.
        ///</summary>
        public string EventStatusDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'EventStatusDesc' value is null.
        ///</summary>
        public bool IsEventStatusDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'EventStatusDesc' value to null.
        ///</summary>
        public void SetEventStatusDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'EventStatusDesc'.
        ///</summary>
        public static string FieldNameEventStatusDesc {
            get {
                return "EventStatusDesc";
            }
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEvent_Types' rowset.
    ///</summary>
    public class SportEvent_TypesRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_TypesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEvent_TypesRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEvent_Types") == false)) {
                return null;
            }
            return new SportEvent_TypesRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEvent_Types' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEvent_Types";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventTypeKey' value.
        ///</summary>
        public int SportEventTypeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventTypeKey' value is null.
        ///</summary>
        public bool IsSportEventTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportEventTypeKey' value to null.
        ///</summary>
        public void SetSportEventTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventTypeKey'.
        ///</summary>
        public static string FieldNameSportEventTypeKey {
            get {
                return "SportEventTypeKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventTypeDesc' value.
        ///</summary>
        public string SportEventTypeDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventTypeDesc' value is null.
        ///</summary>
        public bool IsSportEventTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'SportEventTypeDesc' value to null.
        ///</summary>
        public void SetSportEventTypeDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventTypeDesc'.
        ///</summary>
        public static string FieldNameSportEventTypeDesc {
            get {
                return "SportEventTypeDesc";
            }
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEvent_Graph' rowset.
    ///</summary>
    public class SportEvent_GraphRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_GraphRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEvent_GraphRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null. Wrapping a foreign row would
            // read its fields at the wrong positions.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEvent_Graph") == false)) {
                return null;
            }
            return new SportEvent_GraphRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEvent_Graph' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEvent_Graph";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventResultKey' value.
        ///</summary>
        public int SportEventResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventResultKey' value is null.
        ///</summary>
        public bool IsSportEventResultKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportEventResultKey' value to null.
        ///</summary>
        public void SetSportEventResultKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventResultKey'.
        ///</summary>
        public static string FieldNameSportEventResultKey {
            get {
                return "SportEventResultKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'AthleteName' value.
        ///</summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'AthleteName' value is null.
        ///</summary>
        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'AthleteName' value to null.
        ///</summary>
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'AthleteName'.
        ///</summary>
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'EventDate' value.
        ///</summary>
        public System.DateTime EventDate {
            get {
                // The cast to DateTime cannot represent null. Call IsEventDateNull first when the
                // date may be missing.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'EventDate' value is null.
        ///</summary>
        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        ///Sets the 'EventDate' value to null.
        ///</summary>
        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        ///Represent the field name 'EventDate'.
        ///</summary>
        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportDesc' value.
        ///</summary>
        public string SportDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportDesc' value is null.
        ///</summary>
        public bool IsSportDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        ///Sets the 'SportDesc' value to null.
        ///</summary>
        public void SetSportDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        ///Represent the field name 'SportDesc'.
        ///</summary>
        public static string FieldNameSportDesc {
            get {
                return "SportDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'TrainingUnitName' value.
        ///</summary>
        public string TrainingUnitName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'TrainingUnitName' value is null.
        ///</summary>
        public bool IsTrainingUnitNameNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        ///Sets the 'TrainingUnitName' value to null.
        ///</summary>
        public void SetTrainingUnitNameNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        ///Represent the field name 'TrainingUnitName'.
        ///</summary>
        public static string FieldNameTrainingUnitName {
            get {
                return "TrainingUnitName";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Hrs' value.
        ///</summary>
        public int Hrs {
            get {
                // Hrs, Minut and Sec are separate int fields at positions 5, 6 and 8. Distance
                // sits between them at position 7, so the positions do not follow the time order.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Hrs' value is null.
        ///</summary>
        public bool IsHrsNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        ///Sets the 'Hrs' value to null.
        ///</summary>
        public void SetHrsNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        ///Represent the field name 'Hrs'.
        ///</summary>
        public static string FieldNameHrs {
            get {
                return "Hrs";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Minut' value.
        ///</summary>
        public int Minut {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Minut' value is null.
        ///</summary>
        public bool IsMinutNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        ///Sets the 'Minut' value to null.
        ///</summary>
        public void SetMinutNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>
        ///Represent the field name 'Minut'.
        ///</summary>
        public static string FieldNameMinut {
            get {
                return "Minut";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Distance' value.
        ///</summary>
        public int Distance {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Distance' value is null.
        ///</summary>
        public bool IsDistanceNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>
        ///Sets the 'Distance' value to null.
        ///</summary>
        public void SetDistanceNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>
        ///Represent the field name 'Distance'.
        ///</summary>
        public static string FieldNameDistance {
            get {
                return "Distance";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Sec' value.
        ///</summary>
        public int Sec {
            get {
                // Sec is at position 8, after Distance at 7, not next to Minut at 6.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Sec' value is null.
        ///</summary>
        public bool IsSecNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>
        ///Sets the 'Sec' value to null.
        ///</summary>
        public void SetSecNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>
        ///Represent the field name 'Sec'.
        ///</summary>
        public static string FieldNameSec {
            get {
                return "Sec";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'UOMDesc' value.
        ///</summary>
        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'UOMDesc' value is null.
        ///</summary>
        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>
        ///Sets the 'UOMDesc' value to null.
        ///</summary>
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(9);
        }
        
        /// <summary>
        ///Represent the field name 'UOMDesc'.
        ///</summary>
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Placement' value.
        ///</summary>
        public int Placement {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                _c1DataRow.SetFieldValue(10, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Placement' value is null.
        ///</summary>
        public bool IsPlacementNull() {
            return _c1DataRow.IsFieldValueNull(10);
        }
        
        /// <summary>
        ///Sets the 'Placement' value to null.
        ///</summary>
        public void SetPlacementNull() {
            _c1DataRow.SetFieldValueNull(10);
        }
        
        /// <summary>
        ///Represent the field name 'Placement'.
        ///</summary>
        public static string FieldNamePlacement {
            get {
                return "Placement";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Speed_per_second' value.
        ///</summary>
        public double Speed_per_second {
            get {
                // The stored value is cast to double. The column type must be double for the
                // unboxing cast to succeed.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(11)));
            }
            set {
                _c1DataRow.SetFieldValue(11, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Speed_per_second' value is null.
        ///</summary>
        public bool IsSpeed_per_secondNull() {
            return _c1DataRow.IsFieldValueNull(11);
        }
        
        /// <summary>
        ///Sets the 'Speed_per_second' value to null.
        ///</summary>
        public void SetSpeed_per_secondNull() {
            _c1DataRow.SetFieldValueNull(11);
        }
        
        /// <summary>
        ///Represent the field name 'Speed_per_second'.
        ///</summary>
        public static string FieldNameSpeed_per_second {
            get {
                // The field name is "Speed per second", with spaces, while the property is
                // Speed_per_second. Code that looks columns up by name must use this string, not
                // the property name.
                return "Speed per second";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Speed_per_minute' value.
        ///</summary>
        public double Speed_per_minute {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(12)));
            }
            set {
                _c1DataRow.SetFieldValue(12, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Speed_per_minute' value is null.
        ///</summary>
        public bool IsSpeed_per_minuteNull() {
            return _c1DataRow.IsFieldValueNull(12);
        }
        
        /// <summary>
        ///Sets the 'Speed_per_minute' value to null.
        ///</summary>
        public void SetSpeed_per_minuteNull() {
            _c1DataRow.SetFieldValueNull(12);
        }
        
        /// <summary>
        ///Represent the field name 'Speed_per_minute'.
        ///</summary>
        public static string FieldNameSpeed_per_minute {
            get {
                // The returned name has spaces ("Speed per minute") and so differs from the
                // property name Speed_per_minute.
                return "Speed per minute";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Speed_per_hour' value.
        ///</summary>
        public double Speed_per_hour {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(13)));
            }
            set {
                _c1DataRow.SetFieldValue(13, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Speed_per_hour' value is null.
        ///</summary>
        public bool IsSpeed_per_hourNull() {
            return _c1DataRow.IsFieldValueNull(13);
        }
        
        /// <summary>
        ///Sets the 'Speed_per_hour' value to null.
        ///</summary>
        public void SetSpeed_per_hourNull() {
            _c1DataRow.SetFieldValueNull(13);
        }
        
        /// <summary>
        ///Represent the field name 'Speed_per_hour'.
        ///</summary>
        public static string FieldNameSpeed_per_hour {
            get {
                // The returned name has spaces ("Speed per hour") and so differs from the property
                // name Speed_per_hour.
                return "Speed per hour";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Total_Time_Sec' value.
        ///</summary>
        public float Total_Time_Sec {
            get {
                // The value is read as float, not double like the speed fields. The column's
                // stored type must be float for the unboxing cast to succeed.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(14)));
            }
            set {
                _c1DataRow.SetFieldValue(14, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Total_Time_Sec' value is null.
        ///</summary>
        public bool IsTotal_Time_SecNull() {
            return _c1DataRow.IsFieldValueNull(14);
        }
        
        /// <summary>
        ///Sets the 'Total_Time_Sec' value to null.
        ///</summary>
        public void SetTotal_Time_SecNull() {
            _c1DataRow.SetFieldValueNull(14);
        }
        
        /// <summary>
        ///Represent the field name 'Total_Time_Sec'.
        ///</summary>
        public static string FieldNameTotal_Time_Sec {
            get {
                // The returned name has spaces ("Total Time Sec") and so differs from the property
                // name Total_Time_Sec.
                return "Total Time Sec";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'TrainingGroupDesc' value.
        ///</summary>
        public string TrainingGroupDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(15)));
            }
            set {
                _c1DataRow.SetFieldValue(15, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'TrainingGroupDesc' value is null.
        ///</summary>
        public bool IsTrainingGroupDescNull() {
            return _c1DataRow.IsFieldValueNull(15);
        }
        
        /// <summary>
        ///Sets the 'TrainingGroupDesc' value to null.
        ///</summary>
        public void SetTrainingGroupDescNull() {
            _c1DataRow.SetFieldValueNull(15);
        }
        
        /// <summary>
        ///Represent the field name 'TrainingGroupDesc'.
        ///</summary>
        public static string FieldNameTrainingGroupDesc {
            get {
                return "TrainingGroupDesc";
            }
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEvent_UOM' rowset.
    ///</summary>
    public class SportEvent_UOMRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_UOMRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEvent_UOMRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEvent_UOM") == false)) {
                return null;
            }
            return new SportEvent_UOMRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEvent_UOM' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEvent_UOM";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'UOMKey' value.
        ///</summary>
        public int UOMKey {
            get {
                // This is the key at position 0. SportEvent_GraphRow carries UOMDesc as text, not
                // this key.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'UOMKey' value is null.
        ///</summary>
        public bool IsUOMKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'UOMKey' value to null.
        ///</summary>
        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'UOMKey'.
        ///</summary>
        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'UOMDesc' value.
        ///</summary>
        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'UOMDesc' value is null.
        ///</summary>
        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'UOMDesc' value to null.
        ///</summary>
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'UOMDesc'.
        ///</summary>
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEvent_PlanTiming' rowset.
    ///</summary>
    public class SportEvent_PlanTimingRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_PlanTimingRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEvent_PlanTimingRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEvent_PlanTiming") == false)) {
                return null;
            }
            return new SportEvent_PlanTimingRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEvent_PlanTiming' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEvent_PlanTiming";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportPlanTimingKey' value.
        ///</summary>
        public int SportPlanTimingKey {
            get {
                // Positions 0 to 8 must follow the column order of SportEvent_PlanTiming.
                // Inserting a column in the schema shifts every later index here.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportPlanTimingKey' value is null.
        ///</summary>
        public bool IsSportPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportPlanTimingKey' value to null.
        ///</summary>
        public void SetSportPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportPlanTimingKey'.
        ///</summary>
        public static string FieldNameSportPlanTimingKey {
            get {
                return "SportPlanTimingKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'DayNbr' value.
        ///</summary>
        public int DayNbr {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'DayNbr' value is null.
        ///</summary>
        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'DayNbr' value to null.
        ///</summary>
        public void SetDayNbrNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'DayNbr'.
        ///</summary>
        public static string FieldNameDayNbr {
            get {
                return "DayNbr";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportPlanName' value.
        ///</summary>
        public string SportPlanName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportPlanName' value is null.
        ///</summary>
        public bool IsSportPlanNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        ///Sets the 'SportPlanName' value to null.
        ///</summary>
        public void SetSportPlanNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        ///Represent the field name 'SportPlanName'.
        ///</summary>
        public static string FieldNameSportPlanName {
            get {
                return "SportPlanName";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'DayTimingDesc' value.
        ///</summary>
        public string DayTimingDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'DayTimingDesc' value is null.
        ///</summary>
        public bool IsDayTimingDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        ///Sets the 'DayTimingDesc' value to null.
        ///</summary>
        public void SetDayTimingDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        ///Represent the field name 'DayTimingDesc'.
        ///</summary>
        public static string FieldNameDayTimingDesc {
            get {
                return "DayTimingDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Plan_Timing' value.
        ///</summary>
        public string Plan_Timing {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Plan_Timing' value is null.
        ///</summary>
        public bool IsPlan_TimingNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        ///Sets the 'Plan_Timing' value to null.
        ///</summary>
        public void SetPlan_TimingNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        ///Represent the field name 'Plan_Timing'.
        ///</summary>
        public static string FieldNamePlan_Timing {
            get {
                // The returned name has a space ("Plan Timing") and so differs from the property
                // name Plan_Timing.
                return "Plan Timing";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportDesc' value.
        ///</summary>
        public string SportDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportDesc' value is null.
        ///</summary>
        public bool IsSportDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        ///Sets the 'SportDesc' value to null.
        ///</summary>
        public void SetSportDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        ///Represent the field name 'SportDesc'.
        ///</summary>
        public static string FieldNameSportDesc {
            get {
                return "SportDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'WeekDayDesc' value.
        ///</summary>
        public string WeekDayDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'WeekDayDesc' value is null.
        ///</summary>
        public bool IsWeekDayDescNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        ///Sets the 'WeekDayDesc' value to null.
        ///</summary>
        public void SetWeekDayDescNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>
        ///Represent the field name 'WeekDayDesc'.
        ///</summary>
        public static string FieldNameWeekDayDesc {
            get {
                return "WeekDayDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'WeekDesc' value.
        ///</summary>
        public string WeekDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'WeekDesc' value is null.
        ///</summary>
        public bool IsWeekDescNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>
        ///Sets the 'WeekDesc' value to null.
        ///</summary>
        public void SetWeekDescNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>
        ///Represent the field name 'WeekDesc'.
        ///</summary>
        public static string FieldNameWeekDesc {
            get {
                return "WeekDesc";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'TestGroupSubjectKey' value.
        ///</summary>
        public int TestGroupSubjectKey {
            get {
                // TestGroupSubjectKey is the last field, at position 8. Reading it as int requires
                // a non-null value.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'TestGroupSubjectKey' value is null.
        ///</summary>
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>
        ///Sets the 'TestGroupSubjectKey' value to null.
        ///</summary>
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>
        ///Represent the field name 'TestGroupSubjectKey'.
        ///</summary>
        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }
        
        /// <summary>
        ///This method returns the parent row of the current row.
        ///Parent rowset name is: 'SportEvent_Athlete_Info'
        ///</summary>
        public SportEvent_Athlete_InfoRow GetSportEvent_Athlete_InfoRow() {
            // The relation name must match the schema exactly. The parent wrapper is built
            // directly, without the rowset check that Obj performs.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("SportEvent_Athlete_Info - SportEvent_PlanTiming");
            if ((parentRow == null)) {
                return null;
            }
            return new SportEvent_Athlete_InfoRow(parentRow);
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEventCircumstances' rowset.
    ///</summary>
    public class SportEventCircumstancesRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEventCircumstancesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEventCircumstancesRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEventCircumstances") == false)) {
                return null;
            }
            return new SportEventCircumstancesRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEventCircumstances' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEventCircumstances";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventCircumstanceKey' value.
        ///</summary>
        public int SportEventCircumstanceKey {
            get {
                // Positions 0 to 3 must follow the column order of SportEventCircumstances.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventCircumstanceKey' value is null.
        ///</summary>
        public bool IsSportEventCircumstanceKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportEventCircumstanceKey' value to null.
        ///</summary>
        public void SetSportEventCircumstanceKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventCircumstanceKey'.
        ///</summary>
        public static string FieldNameSportEventCircumstanceKey {
            get {
                return "SportEventCircumstanceKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventkey' value.
        ///</summary>
        public int SportEventkey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventkey' value is null.
        ///</summary>
        public bool IsSportEventkeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'SportEventkey' value to null.
        ///</summary>
        public void SetSportEventkeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventkey'.
        ///</summary>
        public static string FieldNameSportEventkey {
            get {
                return "SportEventkey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'CircumstanceKey' value.
        ///</summary>
        public int CircumstanceKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'CircumstanceKey' value is null.
        ///</summary>
        public bool IsCircumstanceKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        ///Sets the 'CircumstanceKey' value to null.
        ///</summary>
        public void SetCircumstanceKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        ///Represent the field name 'CircumstanceKey'.
        ///</summary>
        public static string FieldNameCircumstanceKey {
            get {
                return "CircumstanceKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Notes' value.
        ///</summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Notes' value is null.
        ///</summary>
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        ///Sets the 'Notes' value to null.
        ///</summary>
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        ///Represent the field name 'Notes'.
        ///</summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        ///This method returns the parent row of the current row.
        ///Parent rowset name is: 'SportEvents'
        ///</summary>
        public SportEventsRow GetSportEventsRow() {
            // The relation name must match the schema. This class's key field is spelled
            // SportEventkey, with a lowercase k, but the relation itself comes from the schema.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("SportEvents - SportEventCircumstances");
            if ((parentRow == null)) {
                return null;
            }
            return new SportEventsRow(parentRow);
        }
        
        /// <summary>
        ///This method returns all child rows related to current row.
        ///Child rowset name is: 'SportEventCircumstanceScores'
        ///</summary>
        public SportEventCircumstanceScoresRow[] GetSportEventCircumstanceScoresRows() {
            // The relation name must match the one defined in the ds_SportEvents schema character
            // for character, including the spaces around the dash.
            // RelationNameSportEventCircumstances___SportEventCircumstanceScores returns the same
            // string.
            C1.Data.C1DataRow[] c1DataRows = this._c1DataRow.GetChildRows("SportEventCircumstances - SportEventCircumstanceScores");
            int rowCount = c1DataRows.Length;
            // rowCount comes from an array Length, so it is never negative, and the unchecked uint
            // conversion keeps the same value. When there are no child rows, the result is an
            // empty array, not null.
            SportEventCircumstanceScoresRow[] rows = new SportEventCircumstanceScoresRow[unchecked((uint)rowCount)];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                // Each child is wrapped through the internal constructor. The relation already
                // guarantees that the rows come from the child rowset.
                rows[i] = new SportEventCircumstanceScoresRow(c1DataRows[i]);
            }
            return rows;
        }
        
        public static string RelationNameSportEventCircumstances___SportEventCircumstanceScores {
            get {
                return "SportEventCircumstances - SportEventCircumstanceScores";
            }
        }
        
        /// <summary>
        ///This method returns all child rows related to current row.
        ///Child rowset name is: 'SportEvent_CircumScore'
        ///</summary>
        public SportEvent_CircumScoreRow[] GetSportEvent_CircumScoreRows() {
            // The relation name must match the schema exactly. It is the same text that
            // RelationNameSportEventCircumstances___SportEvent_CircumScore returns.
            C1.Data.C1DataRow[] c1DataRows = this._c1DataRow.GetChildRows("SportEventCircumstances - SportEvent_CircumScore");
            int rowCount = c1DataRows.Length;
            // rowCount is an array Length and never negative, so the unchecked uint size equals
            // rowCount. When there are no children, the result is an empty array.
            SportEvent_CircumScoreRow[] rows = new SportEvent_CircumScoreRow[unchecked((uint)rowCount)];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                // Children are wrapped without the Obj check, because the relation fixes their
                // rowset.
                rows[i] = new SportEvent_CircumScoreRow(c1DataRows[i]);
            }
            return rows;
        }
        
        public static string RelationNameSportEventCircumstances___SportEvent_CircumScore {
            get {
                return "SportEventCircumstances - SportEvent_CircumScore";
            }
        }
    }
    
    /// <summary>
    ///Represent a strong typed row of the 'SportEventCircumstanceScores' rowset.
    ///</summary>
    public class SportEventCircumstanceScoresRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEventCircumstanceScoresRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        
        public static SportEventCircumstanceScoresRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from another rowset, yields null.
            if ((row == null) || (row.CheckFullRowsetName("ds_SportEvents", "SportEventCircumstanceScores") == false)) {
                return null;
            }
            return new SportEventCircumstanceScoresRow(row);
        }
        
        /// <summary>
        ///Gets the represented 'DataRow'
        ///</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        ///Gets the name identifying the DataView assocated with 'SportEventCircumstanceScores' rowset.
        ///</summary>
        public static string TableViewName {
            get {
                return "SportEventCircumstanceScores";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventCircumstanceScoreKey' value.
        ///</summary>
        public int SportEventCircumstanceScoreKey {
            get {
                // Positions 0 to 3 must follow the column order of SportEventCircumstanceScores.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventCircumstanceScoreKey' value is null.
        ///</summary>
        public bool IsSportEventCircumstanceScoreKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        ///Sets the 'SportEventCircumstanceScoreKey' value to null.
        ///</summary>
        public void SetSportEventCircumstanceScoreKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventCircumstanceScoreKey'.
        ///</summary>
        public static string FieldNameSportEventCircumstanceScoreKey {
            get {
                return "SportEventCircumstanceScoreKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'SportEventCircumstanceKey' value.
        ///</summary>
        public int SportEventCircumstanceKey {
            get {
                // This value links the row to its SportEventCircumstances parent. The parent
                // itself is reached through GetSportEventCircumstancesRow, by relation name rather
                // than by this field.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'SportEventCircumstanceKey' value is null.
        ///</summary>
        public bool IsSportEventCircumstanceKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        ///Sets the 'SportEventCircumstanceKey' value to null.
        ///</summary>
        public void SetSportEventCircumstanceKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        ///Represent the field name 'SportEventCircumstanceKey'.
        ///</summary>
        public static string FieldNameSportEventCircumstanceKey {
            get {
                return "SportEventCircumstanceKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'CircumstanceScoreKey' value.
        ///</summary>
        public int CircumstanceScoreKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'CircumstanceScoreKey' value is null.
        ///</summary>
        public bool IsCircumstanceScoreKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        ///Sets the 'CircumstanceScoreKey' value to null.
        ///</summary>
        public void SetCircumstanceScoreKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        ///Represent the field name 'CircumstanceScoreKey'.
        ///</summary>
        public static string FieldNameCircumstanceScoreKey {
            get {
                return "CircumstanceScoreKey";
            }
        }
        
        /// <summary>
        ///Gets or sets the 'Notes' value.
        ///</summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        ///Determines whether the 'Notes' value is null.
        ///</summary>
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        ///Sets the 'Notes' value to null.
        ///</summary>
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        ///Represent the field name 'Notes'.
        ///</summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        ///This method returns the parent row of the current row.
        ///Parent rowset name is: 'SportEventCircumstances'
        ///</summary>
        public SportEventCircumstancesRow GetSportEventCircumstancesRow() {
            // This is the same relation name that the parent class uses in
            // GetSportEventCircumstanceScoresRows, viewed from the child side. Both must be
            // changed together.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("SportEventCircumstances - SportEventCircumstanceScores");
            if ((parentRow == null)) {
                return null;
            }
            return new SportEventCircumstancesRow(parentRow);
        }
    }
}
#pragma warning restore 1591
