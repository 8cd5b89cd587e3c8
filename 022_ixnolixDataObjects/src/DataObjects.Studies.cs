#pragma warning disable 1591

namespace ixnolix.DataObjects {
    
    
    /// <summary>
    /// Represents strong DataRow class for StudyQuestionResultImages.
    /// </summary>
    public class StudyQuestionResultImagesRow {
        
        /// <summary>
        /// All field access goes through this row by column position, so the wrapper holds no copy
        /// of its own.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// The constructor does no rowset check, so it is only for callers that already know the
        /// row belongs to StudyQuestionResultImages, such as the navigation methods.
        /// </summary>
        internal StudyQuestionResultImagesRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        /// <summary>
        /// Creates new instance of StudyQuestionResultImagesRow class from C1DataRow.
        /// </summary>
        /// <param name="c1DataRow">C1.Data.C1DataRow object.</param>
        public static StudyQuestionResultImagesRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This is the checked way to wrap a row. It returns null for a null row and for a row
            // from any other rowset, while the internal constructor wraps whatever it is given.
            if (((c1DataRow != null) 
                        && c1DataRow.CheckFullRowsetName("", "StudyQuestionResultImages"))) {
                return new StudyQuestionResultImagesRow(c1DataRow);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Gets embedded C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// Gets table name.
        /// </summary>
        public static string TableName {
            get {
                return "StudyQuestionResultImages";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionResultImageKey field.
        /// Primary Key.
        /// </summary>
        public int StudyQuestionResultImageKey {
            get {
                // Column 0 is addressed by position. If the rowset's column order changes, every
                // index in this class must change with it. An int cannot hold null, so check
                // IsStudyQuestionResultImageKeyNull before reading a field that may be empty.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionResultImageKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionResultImageKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// Sets StudyQuestionResultImageKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionResultImageKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionResultImageKey field.
        /// </summary>
        public static string FieldNameStudyQuestionResultImageKey {
            // These name strings must match the column names in the schema exactly, including
            // case.
            get {
                return "StudyQuestionResultImageKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ImageName field.
        /// </summary>
        public string ImageName {
            get {
                // A string field that is NULL is reported through IsImageNameNull. Setting this
                // property is a different operation from calling SetImageNameNull.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ImageName field value is NULL.
        /// </summary>
        public bool IsImageNameNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// Sets ImageName field value to NULL.
        /// </summary>
        public void SetImageNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// Gets name of ImageName field.
        /// </summary>
        public static string FieldNameImageName {
            get {
                return "ImageName";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionResultKey field.
        /// </summary>
        public int StudyQuestionResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionResultKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionResultKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// Sets StudyQuestionResultKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionResultKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionResultKey field.
        /// </summary>
        public static string FieldNameStudyQuestionResultKey {
            get {
                return "StudyQuestionResultKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's QuestionResultImage field.
        /// </summary>
        public byte[] QuestionResultImage {
            get {
                // Binary image data is read as a byte array. Use IsQuestionResultImageNull first,
                // because the typed getter has no way to report an empty field.
                return ((byte[])(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns true in case QuestionResultImage field value is NULL.
        /// </summary>
        public bool IsQuestionResultImageNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// Sets QuestionResultImage field value to NULL.
        /// </summary>
        public void SetQuestionResultImageNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Gets name of QuestionResultImage field.
        /// </summary>
        public static string FieldNameQuestionResultImage {
            get {
                return "QuestionResultImage";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ImageNotes field.
        /// </summary>
        public string ImageNotes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ImageNotes field value is NULL.
        /// </summary>
        public bool IsImageNotesNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// Sets ImageNotes field value to NULL.
        /// </summary>
        public void SetImageNotesNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// Gets name of ImageNotes field.
        /// </summary>
        public static string FieldNameImageNotes {
            get {
                return "ImageNotes";
            }
        }
        
        /// <summary>
        /// Returns the parent result row, or null when the row has no parent through this relation.
        /// The relation name must match the one defined in the schema exactly, spaces and hyphen
        /// included, or no parent is found.
        /// </summary>
        public StudyQuestionResultsRow GetStudyQuestionResultsRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("StudyQuestionResults - StudyQuestionResultImages");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudyQuestionResultsRow(foundC1DataRow);
            }
        }
    }
    
    /// <summary>
    /// Represents strong DataRow class for StudyQuestionResults.
    /// </summary>
    public class StudyQuestionResultsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked wrap, used by navigation from related rows that are known to be
        /// StudyQuestionResults.
        /// </summary>
        internal StudyQuestionResultsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        /// <summary>
        /// Creates new instance of StudyQuestionResultsRow class from C1DataRow.
        /// </summary>
        /// <param name="c1DataRow">C1.Data.C1DataRow object.</param>
        public static StudyQuestionResultsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This returns null for a null row or one from a different rowset. It never throws on
            // those inputs.
            if (((c1DataRow != null) 
                        && c1DataRow.CheckFullRowsetName("", "StudyQuestionResults"))) {
                return new StudyQuestionResultsRow(c1DataRow);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Gets embedded C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// Gets table name.
        /// </summary>
        public static string TableName {
            get {
                return "StudyQuestionResults";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionResultKey field.
        /// Primary Key.
        /// </summary>
        public int StudyQuestionResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionResultKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionResultKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// Sets StudyQuestionResultKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionResultKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionResultKey field.
        /// </summary>
        public static string FieldNameStudyQuestionResultKey {
            get {
                return "StudyQuestionResultKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionKey field.
        /// </summary>
        public int StudyQuestionKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// Sets StudyQuestionKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionKey field.
        /// </summary>
        public static string FieldNameStudyQuestionKey {
            get {
                return "StudyQuestionKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's QuestionAnswerKey field.
        /// </summary>
        public int QuestionAnswerKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns true in case QuestionAnswerKey field value is NULL.
        /// </summary>
        public bool IsQuestionAnswerKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// Sets QuestionAnswerKey field value to NULL.
        /// </summary>
        public void SetQuestionAnswerKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        /// Gets name of QuestionAnswerKey field.
        /// </summary>
        public static string FieldNameQuestionAnswerKey {
            get {
                return "QuestionAnswerKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ActiveFlag field.
        /// </summary>
        public bool ActiveFlag {
            get {
                // A bool cannot represent NULL, so check IsActiveFlagNull first whenever the
                // column may be empty.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ActiveFlag field value is NULL.
        /// </summary>
        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// Sets ActiveFlag field value to NULL.
        /// </summary>
        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Gets name of ActiveFlag field.
        /// </summary>
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's Explanation field.
        /// </summary>
        public string Explanation {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns true in case Explanation field value is NULL.
        /// </summary>
        public bool IsExplanationNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// Sets Explanation field value to NULL.
        /// </summary>
        public void SetExplanationNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// Gets name of Explanation field.
        /// </summary>
        public static string FieldNameExplanation {
            get {
                return "Explanation";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyTestgroupKey field.
        /// </summary>
        public int StudyTestgroupKey {
            // The spelling here is StudyTestgroupKey, with a lower-case g, while StudyResultsRow
            // and StudyTestGroupsRow use StudyTestGroupKey. The string in
            // FieldNameStudyTestgroupKey must keep the spelling this table actually uses.
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyTestgroupKey field value is NULL.
        /// </summary>
        public bool IsStudyTestgroupKeyNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// Sets StudyTestgroupKey field value to NULL.
        /// </summary>
        public void SetStudyTestgroupKeyNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// Gets name of StudyTestgroupKey field.
        /// </summary>
        public static string FieldNameStudyTestgroupKey {
            // The lower-case g matches this table's column and differs from the other tables, so
            // do not normalise it.
            get {
                return "StudyTestgroupKey";
            }
        }
        
        /// <summary>
        /// Returns null when there is no parent row through this relation.
        /// </summary>
        public StudResult_questioninfoRow GetStudResult_questioninfoRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("StudResult_questioninfo - StudyQuestionResults");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudResult_questioninfoRow(foundC1DataRow);
            }
        }
        
        /// <summary>
        /// Wraps every child row in the same order as GetChildRows returns it. When there are no
        /// children the result is an empty array, not null, so callers can loop without a null
        /// check.
        /// </summary>
        public StudResult_AnswerInfoRow[] GetStudResult_AnswerInfoRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            // This literal must stay identical to
            // RelationNameStudyQuestionResults___StudResult_AnswerInfo below. Changing one without
            // the other would make the property name a relation this method does not follow.
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyQuestionResults - StudResult_AnswerInfo");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            StudResult_AnswerInfoRow[] returnArr;
            // Length is never negative, so casting through uint leaves the size unchanged. For
            // example, 3 children give an array of 3.
            returnArr = new StudResult_AnswerInfoRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new StudResult_AnswerInfoRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        /// <summary>
        /// Exposes the relation name used by GetStudResult_AnswerInfoRows, so callers can refer to
        /// the relation without repeating the literal.
        /// </summary>
        public static string RelationNameStudyQuestionResults___StudResult_AnswerInfo {
            get {
                return "StudyQuestionResults - StudResult_AnswerInfo";
            }
        }
        
        /// <summary>
        /// An empty child set gives an empty array. Each image row is wrapped without a rowset
        /// check, because the relation already fixes the child table.
        /// </summary>
        public StudyQuestionResultImagesRow[] GetStudyQuestionResultImagesRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            // This literal must match RelationNameStudyQuestionResults___StudyQuestionResultImages
            // and the relation used by StudyQuestionResultImagesRow.GetStudyQuestionResultsRow.
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyQuestionResults - StudyQuestionResultImages");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            StudyQuestionResultImagesRow[] returnArr;
            // Length is never negative, so the uint round trip keeps the size as it is; 0 children
            // give a zero-length array.
            returnArr = new StudyQuestionResultImagesRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new StudyQuestionResultImagesRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyQuestionResults___StudyQuestionResultImages {
            get {
                return "StudyQuestionResults - StudyQuestionResultImages";
            }
        }
        
        /// <summary>
        /// The parent question, or null if the foreign key does not resolve through this relation.
        /// </summary>
        public StudyQuestionsRow GetStudyQuestionsRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("StudyQuestions - StudyQuestionResults");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudyQuestionsRow(foundC1DataRow);
            }
        }
        
        /// <summary>
        /// The parent test group, or null when none is linked. The link runs through the
        /// StudyTestgroupKey column of this row.
        /// </summary>
        public StudyTestGroupsRow GetStudyTestGroupsRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("StudyTestGroups - StudyQuestionResults");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudyTestGroupsRow(foundC1DataRow);
            }
        }
    }
    
    /// <summary>
    /// Represents strong DataRow class for StudyQuestions.
    /// </summary>
    public class StudyQuestionsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked wrap, used by the navigation methods of related rows.
        /// </summary>
        internal StudyQuestionsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        /// <summary>
        /// Creates new instance of StudyQuestionsRow class from C1DataRow.
        /// </summary>
        /// <param name="c1DataRow">C1.Data.C1DataRow object.</param>
        public static StudyQuestionsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This returns null both for a null row and for a row that is not from StudyQuestions.
            if (((c1DataRow != null) 
                        && c1DataRow.CheckFullRowsetName("", "StudyQuestions"))) {
                return new StudyQuestionsRow(c1DataRow);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Gets embedded C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// Gets table name.
        /// </summary>
        public static string TableName {
            get {
                return "StudyQuestions";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionKey field.
        /// Primary Key.
        /// </summary>
        public int StudyQuestionKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// Sets StudyQuestionKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionKey field.
        /// </summary>
        public static string FieldNameStudyQuestionKey {
            get {
                return "StudyQuestionKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's QuestionKey field.
        /// </summary>
        public int QuestionKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns true in case QuestionKey field value is NULL.
        /// </summary>
        public bool IsQuestionKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// Sets QuestionKey field value to NULL.
        /// </summary>
        public void SetQuestionKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// Gets name of QuestionKey field.
        /// </summary>
        public static string FieldNameQuestionKey {
            get {
                return "QuestionKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyKey field.
        /// </summary>
        public int StudyKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyKey field value is NULL.
        /// </summary>
        public bool IsStudyKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// Sets StudyKey field value to NULL.
        /// </summary>
        public void SetStudyKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        /// Gets name of StudyKey field.
        /// </summary>
        public static string FieldNameStudyKey {
            get {
                return "StudyKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's SeqNo field.
        /// </summary>
        public int SeqNo {
            get {
                // SeqNo is read as a plain int. Ordering questions by it depends on the field
                // being non-null, so check IsSeqNoNull first where that can happen.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns true in case SeqNo field value is NULL.
        /// </summary>
        public bool IsSeqNoNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// Sets SeqNo field value to NULL.
        /// </summary>
        public void SetSeqNoNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Gets name of SeqNo field.
        /// </summary>
        public static string FieldNameSeqNo {
            get {
                return "SeqNo";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's QuestionActiveFlag field.
        /// </summary>
        public bool QuestionActiveFlag {
            get {
                // QuestionActiveFlag is a separate column from the ActiveFlag on result rows.
                // Setting one does not affect the other.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns true in case QuestionActiveFlag field value is NULL.
        /// </summary>
        public bool IsQuestionActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// Sets QuestionActiveFlag field value to NULL.
        /// </summary>
        public void SetQuestionActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// Gets name of QuestionActiveFlag field.
        /// </summary>
        public static string FieldNameQuestionActiveFlag {
            get {
                return "QuestionActiveFlag";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's Answer field.
        /// </summary>
        public string Answer {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns true in case Answer field value is NULL.
        /// </summary>
        public bool IsAnswerNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// Sets Answer field value to NULL.
        /// </summary>
        public void SetAnswerNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// Gets name of Answer field.
        /// </summary>
        public static string FieldNameAnswer {
            get {
                return "Answer";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ImportanceKey field.
        /// </summary>
        public int ImportanceKey {
            get {
                // Check IsImportanceKeyNull before reading if the key is optional, since an int
                // cannot carry NULL.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ImportanceKey field value is NULL.
        /// </summary>
        public bool IsImportanceKeyNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// Sets ImportanceKey field value to NULL.
        /// </summary>
        public void SetImportanceKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>
        /// Gets name of ImportanceKey field.
        /// </summary>
        public static string FieldNameImportanceKey {
            get {
                return "ImportanceKey";
            }
        }
        
        /// <summary>
        /// The parent study through "Studies - StudyQuestions", or null when there is none.
        /// </summary>
        public StudiesRow GetStudiesRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("Studies - StudyQuestions");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudiesRow(foundC1DataRow);
            }
        }
        
        /// <summary>
        /// Child results through "StudyQuestions - StudyQuestionResults". This is a different
        /// relation from GetStudyResultsRows, which reads the StudyResults table.
        /// </summary>
        public StudyQuestionResultsRow[] GetStudyQuestionResultsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyQuestions - StudyQuestionResults");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            StudyQuestionResultsRow[] returnArr;
            // Because Length is non-negative, the array size equals the child count; 0 gives an
            // empty array.
            returnArr = new StudyQuestionResultsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new StudyQuestionResultsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyQuestions___StudyQuestionResults {
            get {
                return "StudyQuestions - StudyQuestionResults";
            }
        }
        
        /// <summary>
        /// Child rows of StudyResults for this question, never null.
        /// </summary>
        public StudyResultsRow[] GetStudyResultsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            // This must stay the same as RelationNameStudyQuestions___StudyResults and as the
            // relation in StudyResultsRow.GetStudyQuestionsRow.
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyQuestions - StudyResults");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            StudyResultsRow[] returnArr;
            // The size is the child count unchanged by the uint cast, for example 5 rows give 5
            // elements.
            returnArr = new StudyResultsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new StudyResultsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyQuestions___StudyResults {
            get {
                return "StudyQuestions - StudyResults";
            }
        }
    }
    
    /// <summary>
    /// Represents strong DataRow class for StudyResults.
    /// </summary>
    public class StudyResultsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked wrap, only for rows known to be from StudyResults.
        /// </summary>
        internal StudyResultsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        /// <summary>
        /// Creates new instance of StudyResultsRow class from C1DataRow.
        /// </summary>
        /// <param name="c1DataRow">C1.Data.C1DataRow object.</param>
        public static StudyResultsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This returns null for a null row or one that does not belong to StudyResults.
            if (((c1DataRow != null) 
                        && c1DataRow.CheckFullRowsetName("", "StudyResults"))) {
                return new StudyResultsRow(c1DataRow);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Gets embedded C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// Gets table name.
        /// </summary>
        public static string TableName {
            get {
                return "StudyResults";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyResultKey field.
        /// Primary Key.
        /// </summary>
        public int StudyResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyResultKey field value is NULL.
        /// </summary>
        public bool IsStudyResultKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// Sets StudyResultKey field value to NULL.
        /// </summary>
        public void SetStudyResultKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// Gets name of StudyResultKey field.
        /// </summary>
        public static string FieldNameStudyResultKey {
            get {
                return "StudyResultKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyQuestionKey field.
        /// </summary>
        public int StudyQuestionKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyQuestionKey field value is NULL.
        /// </summary>
        public bool IsStudyQuestionKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// Sets StudyQuestionKey field value to NULL.
        /// </summary>
        public void SetStudyQuestionKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// Gets name of StudyQuestionKey field.
        /// </summary>
        public static string FieldNameStudyQuestionKey {
            get {
                return "StudyQuestionKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's Answer field.
        /// </summary>
        public string Answer {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns true in case Answer field value is NULL.
        /// </summary>
        public bool IsAnswerNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// Sets Answer field value to NULL.
        /// </summary>
        public void SetAnswerNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        /// Gets name of Answer field.
        /// </summary>
        public static string FieldNameAnswer {
            get {
                return "Answer";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's AnswerNotes field.
        /// </summary>
        public string AnswerNotes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns true in case AnswerNotes field value is NULL.
        /// </summary>
        public bool IsAnswerNotesNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// Sets AnswerNotes field value to NULL.
        /// </summary>
        public void SetAnswerNotesNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Gets name of AnswerNotes field.
        /// </summary>
        public static string FieldNameAnswerNotes {
            get {
                return "AnswerNotes";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's YesFlag field.
        /// </summary>
        public bool YesFlag {
            get {
                // YesFlag cannot show NULL through this getter, so use IsYesFlagNull to tell NULL
                // apart from false.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns true in case YesFlag field value is NULL.
        /// </summary>
        public bool IsYesFlagNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// Sets YesFlag field value to NULL.
        /// </summary>
        public void SetYesFlagNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// Gets name of YesFlag field.
        /// </summary>
        public static string FieldNameYesFlag {
            get {
                return "YesFlag";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's Percents field.
        /// </summary>
        public decimal Percents {
            get {
                // Percents is a decimal column. Check IsPercentsNull first, because a decimal
                // cannot represent NULL.
                return ((decimal)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns true in case Percents field value is NULL.
        /// </summary>
        public bool IsPercentsNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// Sets Percents field value to NULL.
        /// </summary>
        public void SetPercentsNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// Gets name of Percents field.
        /// </summary>
        public static string FieldNamePercents {
            get {
                return "Percents";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ResultKey field.
        /// </summary>
        public int ResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ResultKey field value is NULL.
        /// </summary>
        public bool IsResultKeyNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// Sets ResultKey field value to NULL.
        /// </summary>
        public void SetResultKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>
        /// Gets name of ResultKey field.
        /// </summary>
        public static string FieldNameResultKey {
            get {
                return "ResultKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's SupplementClaimKey field.
        /// </summary>
        public int SupplementClaimKey {
            get {
                // SupplementClaimKey, RatingKey and ClaimResultKey are plain ints. Check the
                // matching Is...Null method before reading any of them when the link may be
                // absent.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>
        /// Returns true in case SupplementClaimKey field value is NULL.
        /// </summary>
        public bool IsSupplementClaimKeyNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>
        /// Sets SupplementClaimKey field value to NULL.
        /// </summary>
        public void SetSupplementClaimKeyNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>
        /// Gets name of SupplementClaimKey field.
        /// </summary>
        public static string FieldNameSupplementClaimKey {
            get {
                return "SupplementClaimKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's RatingKey field.
        /// </summary>
        public int RatingKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>
        /// Returns true in case RatingKey field value is NULL.
        /// </summary>
        public bool IsRatingKeyNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>
        /// Sets RatingKey field value to NULL.
        /// </summary>
        public void SetRatingKeyNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>
        /// Gets name of RatingKey field.
        /// </summary>
        public static string FieldNameRatingKey {
            get {
                return "RatingKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ClaimResultKey field.
        /// </summary>
        public int ClaimResultKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ClaimResultKey field value is NULL.
        /// </summary>
        public bool IsClaimResultKeyNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>
        /// Sets ClaimResultKey field value to NULL.
        /// </summary>
        public void SetClaimResultKeyNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        /// <summary>
        /// Gets name of ClaimResultKey field.
        /// </summary>
        public static string FieldNameClaimResultKey {
            get {
                return "ClaimResultKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyTestGroupKey field.
        /// </summary>
        public int StudyTestGroupKey {
            get {
                // This table spells it StudyTestGroupKey, with a capital G, unlike
                // StudyQuestionResults. The index 10 must follow this table's column order.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyTestGroupKey field value is NULL.
        /// </summary>
        public bool IsStudyTestGroupKeyNull() {
            return this._c1DataRow.IsFieldValueNull(10);
        }
        
        /// <summary>
        /// Sets StudyTestGroupKey field value to NULL.
        /// </summary>
        public void SetStudyTestGroupKeyNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }
        
        /// <summary>
        /// Gets name of StudyTestGroupKey field.
        /// </summary>
        public static string FieldNameStudyTestGroupKey {
            get {
                return "StudyTestGroupKey";
            }
        }
        
        /// <summary>
        /// Returns null when the StudyQuestionKey does not resolve to a parent question through
        /// this relation.
        /// </summary>
        public StudyQuestionsRow GetStudyQuestionsRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("StudyQuestions - StudyResults");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudyQuestionsRow(foundC1DataRow);
            }
        }
    }
    
    /// <summary>
    /// Represents strong DataRow class for StudyTestGroups.
    /// </summary>
    public class StudyTestGroupsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked wrap, used when navigating from rows already known to be related.
        /// </summary>
        internal StudyTestGroupsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        /// <summary>
        /// Creates new instance of StudyTestGroupsRow class from C1DataRow.
        /// </summary>
        /// <param name="c1DataRow">C1.Data.C1DataRow object.</param>
        public static StudyTestGroupsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This returns null for a null row or a row from any rowset other than
            // StudyTestGroups.
            if (((c1DataRow != null) 
                        && c1DataRow.CheckFullRowsetName("", "StudyTestGroups"))) {
                return new StudyTestGroupsRow(c1DataRow);
            }
            else {
                return null;
            }
        }
        
        /// <summary>
        /// Gets embedded C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// Gets table name.
        /// </summary>
        public static string TableName {
            get {
                return "StudyTestGroups";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyTestGroupKey field.
        /// Primary Key.
        /// </summary>
        public int StudyTestGroupKey {
            get {
                // This is the primary key. Child navigation below follows relations that depend on
                // this value.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyTestGroupKey field value is NULL.
        /// </summary>
        public bool IsStudyTestGroupKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// Sets StudyTestGroupKey field value to NULL.
        /// </summary>
        public void SetStudyTestGroupKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// Gets name of StudyTestGroupKey field.
        /// </summary>
        public static string FieldNameStudyTestGroupKey {
            get {
                return "StudyTestGroupKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's StudyKey field.
        /// </summary>
        public int StudyKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns true in case StudyKey field value is NULL.
        /// </summary>
        public bool IsStudyKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// Sets StudyKey field value to NULL.
        /// </summary>
        public void SetStudyKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// Gets name of StudyKey field.
        /// </summary>
        public static string FieldNameStudyKey {
            get {
                return "StudyKey";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's TestGroupName field.
        /// </summary>
        public string TestGroupName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns true in case TestGroupName field value is NULL.
        /// </summary>
        public bool IsTestGroupNameNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// Sets TestGroupName field value to NULL.
        /// </summary>
        public void SetTestGroupNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>
        /// Gets name of TestGroupName field.
        /// </summary>
        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's ActiveFlag field.
        /// </summary>
        public bool ActiveFlag {
            get {
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns true in case ActiveFlag field value is NULL.
        /// </summary>
        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// Sets ActiveFlag field value to NULL.
        /// </summary>
        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Gets name of ActiveFlag field.
        /// </summary>
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's Notes field.
        /// </summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns true in case Notes field value is NULL.
        /// </summary>
        public bool IsNotesNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// Sets Notes field value to NULL.
        /// </summary>
        public void SetNotesNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// Gets name of Notes field.
        /// </summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's SeqNo field.
        /// </summary>
        public int SeqNo {
            get {
                // Check IsSeqNoNull before reading, because the typed getter cannot return null.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns true in case SeqNo field value is NULL.
        /// </summary>
        public bool IsSeqNoNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// Sets SeqNo field value to NULL.
        /// </summary>
        public void SetSeqNoNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// Gets name of SeqNo field.
        /// </summary>
        public static string FieldNameSeqNo {
            get {
                return "SeqNo";
            }
        }
        
        /// <summary>
        /// Gets or sets value of row's TestGroupTypeKey field.
        /// </summary>
        public int TestGroupTypeKey {
            get {
                // TestGroupTypeKey is the link used by GetTestGroupTypesRow. A NULL value here is
                // reported by IsTestGroupTypeKeyNull, not by the getter.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns true in case TestGroupTypeKey field value is NULL.
        /// </summary>
        public bool IsTestGroupTypeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// Sets TestGroupTypeKey field value to NULL.
        /// </summary>
        public void SetTestGroupTypeKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>
        /// Gets name of TestGroupTypeKey field.
        /// </summary>
        public static string FieldNameTestGroupTypeKey {
            get {
                return "TestGroupTypeKey";
            }
        }
        
        /// <summary>
        /// The parent study, or null. Testgrp_Studies is reached through a separate relation by
        /// GetTestgrp_StudiesRow.
        /// </summary>
        public StudiesRow GetStudiesRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("Studies - StudyTestGroups");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new StudiesRow(foundC1DataRow);
            }
        }
        
        /// <summary>
        /// Results grouped under this test group, always an array, empty when there are none.
        /// </summary>
        public StudyQuestionResultsRow[] GetStudyQuestionResultsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyTestGroups - StudyQuestionResults");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            StudyQuestionResultsRow[] returnArr;
            // Length is non-negative, so the size is the child count as it stands.
            returnArr = new StudyQuestionResultsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new StudyQuestionResultsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        /// <summary>
        /// Each relation name property must keep the same literal as the GetChildRows call above
        /// it.
        /// </summary>
        public static string RelationNameStudyTestGroups___StudyQuestionResults {
            get {
                return "StudyTestGroups - StudyQuestionResults";
            }
        }
        
        /// <summary>
        /// Subject rows for this group. The result is never null and is empty when none exist.
        /// </summary>
        public TestGroupSubjectsRow[] GetTestGroupSubjectsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyTestGroups - TestGroupSubjects");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            TestGroupSubjectsRow[] returnArr;
            // The uint round trip leaves the size unchanged, for example 0 gives an empty array.
            returnArr = new TestGroupSubjectsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new TestGroupSubjectsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyTestGroups___TestGroupSubjects {
            get {
                return "StudyTestGroups - TestGroupSubjects";
            }
        }
        
        /// <summary>
        /// Supplement rows for this group, never null.
        /// </summary>
        public TestGroupSupplementsRow[] GetTestGroupSupplementsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyTestGroups - TestGroupSupplements");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            TestGroupSupplementsRow[] returnArr;
            // The size equals the child count, so an empty relation gives a zero-length array.
            returnArr = new TestGroupSupplementsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new TestGroupSupplementsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyTestGroups___TestGroupSupplements {
            get {
                return "StudyTestGroups - TestGroupSupplements";
            }
        }
        
        /// <summary>
        /// Supplement result rows for this group, never null.
        /// </summary>
        public TestGroupSupplResultsRow[] GetTestGroupSupplResultsRows() {
            C1.Data.C1DataRow[] foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetChildRows("StudyTestGroups - TestGroupSupplResults");
            int arrLen;
            arrLen = foundC1DataRow.Length;
            TestGroupSupplResultsRow[] returnArr;
            // The size is the child count, unchanged by the casts.
            returnArr = new TestGroupSupplResultsRow[((int)(((uint)(arrLen)))) ];
            for (int i = 0; (i < arrLen); i = (i + 1)) {
                returnArr[i] = new TestGroupSupplResultsRow(foundC1DataRow[i]);
            }
            return returnArr;
        }
        
        public static string RelationNameStudyTestGroups___TestGroupSupplResults {
            get {
                return "StudyTestGroups - TestGroupSupplResults";
            }
        }
        
        /// <summary>
        /// The type row for this group, or null if the key is absent or unmatched.
        /// </summary>
        public TestGroupTypesRow GetTestGroupTypesRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("TestGroupTypes - StudyTestGroups");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new TestGroupTypesRow(foundC1DataRow);
            }
        }
        
        /// <summary>
        /// The parent through "Testgrp_Studies - StudyTestGroups", which is separate from the
        /// "Studies - StudyTestGroups" relation. This returns null when no such parent exists.
        /// </summary>
        public Testgrp_StudiesRow GetTestgrp_StudiesRow() {
            C1.Data.C1DataRow foundC1DataRow;
            foundC1DataRow = this._c1DataRow.GetParentRow("Testgrp_Studies - StudyTestGroups");
            if ((foundC1DataRow == null)) {
                return null;
            }
            else {
                return new Testgrp_StudiesRow(foundC1DataRow);
            }
        }
    }
}

#pragma warning restore 1591
