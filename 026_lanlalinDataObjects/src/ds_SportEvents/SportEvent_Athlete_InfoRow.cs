/*
 * Wraps a row of the SportEvent_Athlete_Info table view in ds_SportEvents and exposes five columns
 * by ordinal, plus two child lookups. GetSportEventsRows follows "SportEvent_Athlete_Info -
 * SportEvents" down to event rows. SportEventsRow.GetSportEvent_Athlete_InfoRow follows the same
 * relation name back up. Instances come from Obj, which checks the rowset name, or from that
 * parent lookup, which does not.
 */
namespace lanlalin.DataObjects.ds_SportEvents {
    public class SportEvent_Athlete_InfoRow {
        /// <summary>
        /// Holds the wrapped row. All accessors share it, so a value written through one property
        /// is what later reads of that ordinal see.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_Athlete_InfoRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportEvent_Athlete_InfoRow Obj(C1.Data.C1DataRow a) {
            // Returns null for a null row or for a row from another rowset. Only a
            // SportEvent_Athlete_Info row of ds_SportEvents is wrapped.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportEvents", "SportEvent_Athlete_Info")) ? null : new SportEvent_Athlete_InfoRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportEvent_Athlete_Info";
            }
        }

        public int TestGroupSubjectKey {
            get {
                // Ordinal 0. These indexes must stay in step with the view's column order. Reads
                // cast directly to the property type, so use the matching Is...Null check when a
                // column may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }

        public string AthleteName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public string TestGroupName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsTestGroupNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetTestGroupNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }

        public string StudyName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsStudyNameNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetStudyNameNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameStudyName {
            get {
                return "StudyName";
            }
        }

        /// <summary>
        /// UOMClassKey sits at ordinal 4 and is read as int like the key at ordinal 0.
        /// </summary>
        public int UOMClassKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsUOMClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }

        public SportEventsRow[] GetSportEventsRows() {
            // Wraps each returned child row in order, without the Obj check. The array holds one
            // wrapper per row that GetChildRows returned and keeps their order.
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvent_Athlete_Info - SportEvents");
            int c = a.Length;
            var b = new SportEventsRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEventsRow(a[i]);
            }
            return b;
        }

        /// <summary>
        /// Repeats the literal passed to GetChildRows above. The lookup uses this exact string,
        /// spaces and hyphen included, so the two must stay identical.
        /// </summary>
        public static string RelationNameSportEvent_Athlete_Info___SportEvents {
            get {
                return "SportEvent_Athlete_Info - SportEvents";
            }
        }

        public SportEvent_PlanTimingRow[] GetSportEvent_PlanTimingRows() {
            // Same pattern for the plan-timing relation: one SportEvent_PlanTimingRow wrapper per
            // child row, in the order GetChildRows returned them.
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvent_Athlete_Info - SportEvent_PlanTiming");
            int c = a.Length;
            var b = new SportEvent_PlanTimingRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEvent_PlanTimingRow(a[i]);
            }
            return b;
        }

        public static string RelationNameSportEvent_Athlete_Info___SportEvent_PlanTiming {
            get {
                return "SportEvent_Athlete_Info - SportEvent_PlanTiming";
            }
        }
    }
}
