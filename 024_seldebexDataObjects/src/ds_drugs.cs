namespace seldebex.DataObjects {
    namespace ds_drugs {
        ///<summary>
        ///Represents a row in the Drugs table in the dataset.
        ///</summary>
        public class DrugsRow {
            /// <summary>
            /// Every member reads and writes through this row, so the wrapper holds no state of its
            /// own. Two wrappers over the same row see each other's changes at once.
            /// </summary>
            private C1.Data.C1DataRow _c1DataRow;

            /// <summary>
            /// Does no rowset check, which is why it stays internal. Code in this assembly must
            /// pass a row that really belongs to the Drugs rowset, or every field index below reads
            /// the wrong column.
            /// </summary>
            internal DrugsRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugsRow if the C1DataRow is used in a Drugs context.</summary>
            public new static DrugsRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null both for a null row and for a row from any other rowset, so callers
                // can probe an unknown C1DataRow without catching exceptions. The internal
                // constructor skips this check, so only this method guards the rowset name.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "Drugs") ? null : new DrugsRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the Drugs table within the dataset.</summary>
            public static string TableViewName { get { return "Drugs"; } }
            
            /// <summary>Gets or sets the value of the DrugKey column.</summary>
			public int DrugKey {
                // Columns are addressed by position, not by name. Index 0 must stay the DrugKey
                // column; reordering the rowset's columns silently moves every getter and setter
                // onto another field. Check IsDrugKeyNull first, because the cast to int needs a
                // boxed int to be stored here.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugKey column is NULL.</summary>
            public bool IsDrugKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugKey column's value to NULL.</summary>
            public void SetDrugKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            /// <summary>
            /// Holds the same column that index 0 reads. Keep the two in step if the rowset
            /// changes.
            /// </summary>
            public static string FieldNameDrugKey { get { return "DrugKey"; } }

            /// <summary>Gets or sets the value of the DrugName column.</summary>
			public string DrugName {
                // Check IsDrugNameNull before reading. The cast to string assumes the field holds
                // a string.
                get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DrugName column is NULL.</summary>
            public bool IsDrugNameNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DrugName column's value to NULL.</summary>
            public void SetDrugNameNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDrugName { get { return "DrugName"; } }

            /// <summary>Gets or sets the value of the DrugClassKey column.</summary>
			public int DrugClassKey {
                // Index 2 must remain DrugClassKey. The int cast fails if the stored value is of
                // another type.
                get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the DrugClassKey column is NULL.</summary>
            public bool IsDrugClassKeyNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the DrugClassKey column's value to NULL.</summary>
            public void SetDrugClassKeyNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameDrugClassKey { get { return "DrugClassKey"; } }

            /// <summary>Gets or sets the value of the IntroductionDate column.</summary>
			public System.DateTime IntroductionDate {
                // The unboxing cast needs a stored DateTime exactly. A value of any other type
                // throws InvalidCastException rather than converting.
                get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the IntroductionDate column is NULL.</summary>
            public bool IsIntroductionDateNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the IntroductionDate column's value to NULL.</summary>
            public void SetIntroductionDateNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameIntroductionDate { get { return "IntroductionDate"; } }

            /// <summary>Gets or sets the value of the PrescriptionFlag column.</summary>
			public bool PrescriptionFlag {
                // Index 4. Unboxing to bool needs a stored bool; an integer 0 or 1 would not
                // unbox.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(4); }
                set { _c1DataRow.SetFieldValue(4, value); }
            }

            /// <summary>Gets whether the PrescriptionFlag column is NULL.</summary>
            public bool IsPrescriptionFlagNull() {
                return _c1DataRow.IsFieldValueNull(4);
            }

            ///<summary>Sets the PrescriptionFlag column's value to NULL.</summary>
            public void SetPrescriptionFlagNull() {
               _c1DataRow.SetFieldValueNull(4);
            }

            public static string FieldNamePrescriptionFlag { get { return "PrescriptionFlag"; } }

            /// <summary>Gets or sets the value of the GenericFlag column.</summary>
			public bool GenericFlag {
                // Index 5, with the same bool unboxing rule as PrescriptionFlag.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(5); }
                set { _c1DataRow.SetFieldValue(5, value); }
            }

            /// <summary>Gets whether the GenericFlag column is NULL.</summary>
            public bool IsGenericFlagNull() {
                return _c1DataRow.IsFieldValueNull(5);
            }

            ///<summary>Sets the GenericFlag column's value to NULL.</summary>
            public void SetGenericFlagNull() {
               _c1DataRow.SetFieldValueNull(5);
            }

            public static string FieldNameGenericFlag { get { return "GenericFlag"; } }

            /// <summary>Gets or sets the value of the ControlledFlag column.</summary>
			public bool ControlledFlag {
                // Index 6, with the same bool unboxing rule.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(6); }
                set { _c1DataRow.SetFieldValue(6, value); }
            }

            /// <summary>Gets whether the ControlledFlag column is NULL.</summary>
            public bool IsControlledFlagNull() {
                return _c1DataRow.IsFieldValueNull(6);
            }

            ///<summary>Sets the ControlledFlag column's value to NULL.</summary>
            public void SetControlledFlagNull() {
               _c1DataRow.SetFieldValueNull(6);
            }

            public static string FieldNameControlledFlag { get { return "ControlledFlag"; } }

            /// <summary>Gets or sets the value of the ActiveFlag column.</summary>
			public bool ActiveFlag {
                // Index 7, the last column this wrapper maps.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(7); }
                set { _c1DataRow.SetFieldValue(7, value); }
            }

            /// <summary>Gets whether the ActiveFlag column is NULL.</summary>
            public bool IsActiveFlagNull() {
                return _c1DataRow.IsFieldValueNull(7);
            }

            ///<summary>Sets the ActiveFlag column's value to NULL.</summary>
            public void SetActiveFlagNull() {
               _c1DataRow.SetFieldValueNull(7);
            }

            public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
            
            /// <summary>
            /// Gets all of the child rows of the DrugSideEffects table related to this row through the "Drugs - DrugSideEffects" foreign key relation.
            /// </summary>
            public DrugSideEffectsRow[] GetDrugSideEffectsRows() {
                // The relation name must match the name defined in the dataset schema character
                // for character, including the spaces around the hyphen. It is repeated in
                // RelationNameDrugs___DrugSideEffects, so change both together.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugSideEffects");
                // When there are no children the result is an empty array, not null. Each call
                // builds new wrapper objects, so results from two calls are not reference-equal
                // even for the same rows.
                int count = c1DataRows.Length; DrugSideEffectsRow[] rows = new DrugSideEffectsRow[count];
                // Wraps with the internal constructor, so no rowset check is made. This relies on
                // the relation only yielding DrugSideEffects rows.
                for (int i = 0; i < count; i++) { rows[i] = new DrugSideEffectsRow(c1DataRows[i]); }
                return rows;
            }

            /// <summary>
            /// The three underscores stand for the " - " in the relation name. The returned text is
            /// the one passed to GetChildRows above.
            /// </summary>
            public static string RelationNameDrugs___DrugSideEffects { get { return "Drugs - DrugSideEffects"; } }
            /// <summary>
            /// Gets all of the child rows of the DrugTreatmentDoses table related to this row through the "Drugs - DrugTreatmentDoses" foreign key relation.
            /// </summary>
            public DrugTreatmentDosesRow[] GetDrugTreatmentDosesRows() {
                // Must match the relation name in RelationNameDrugs___DrugTreatmentDoses and in
                // DrugTreatmentDosesRow.GetDrugsRow.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugTreatmentDoses");
                // Gives an empty array when the drug has no dose rows.
                int count = c1DataRows.Length; DrugTreatmentDosesRow[] rows = new DrugTreatmentDosesRow[count];
                for (int i = 0; i < count; i++) { rows[i] = new DrugTreatmentDosesRow(c1DataRows[i]); }
                return rows;
            }

            public static string RelationNameDrugs___DrugTreatmentDoses { get { return "Drugs - DrugTreatmentDoses"; } }
            /// <summary>
            /// Gets all of the child rows of the DrugRisks table related to this row through the "Drugs - DrugRisks" foreign key relation.
            /// </summary>
            public DrugRisksRow[] GetDrugRisksRows() {
                // Must match RelationNameDrugs___DrugRisks and the name used in
                // DrugRisksRow.GetDrugsRow.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugRisks");
                // Gives an empty array when there are no risk rows.
                int count = c1DataRows.Length; DrugRisksRow[] rows = new DrugRisksRow[count];
                for (int i = 0; i < count; i++) { rows[i] = new DrugRisksRow(c1DataRows[i]); }
                return rows;
            }

            public static string RelationNameDrugs___DrugRisks { get { return "Drugs - DrugRisks"; } }
            /// <summary>
            /// Gets all of the child rows of the DrugDisorders table related to this row through the "Drugs - DrugDisorders" foreign key relation.
            /// </summary>
            public DrugDisordersRow[] GetDrugDisordersRows() {
                // Must match RelationNameDrugs___DrugDisorders and DrugDisordersRow.GetDrugsRow.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugDisorders");
                // Gives an empty array when no disorders are linked.
                int count = c1DataRows.Length; DrugDisordersRow[] rows = new DrugDisordersRow[count];
                for (int i = 0; i < count; i++) { rows[i] = new DrugDisordersRow(c1DataRows[i]); }
                return rows;
            }

            public static string RelationNameDrugs___DrugDisorders { get { return "Drugs - DrugDisorders"; } }
            /// <summary>
            /// Gets all of the child rows of the DrugImages table related to this row through the "Drugs - DrugImages" foreign key relation.
            /// </summary>
            public DrugImagesRow[] GetDrugImagesRows() {
                // Must match RelationNameDrugs___DrugImages and DrugImagesRow.GetDrugsRow.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugImages");
                // Gives an empty array when there are no images.
                int count = c1DataRows.Length; DrugImagesRow[] rows = new DrugImagesRow[count];
                for (int i = 0; i < count; i++) { rows[i] = new DrugImagesRow(c1DataRows[i]); }
                return rows;
            }

            public static string RelationNameDrugs___DrugImages { get { return "Drugs - DrugImages"; } }
            /// <summary>
            /// Gets all of the child rows of the DrugBenefits table related to this row through the "Drugs - DrugBenefits" foreign key relation.
            /// </summary>
            public DrugBenefitsRow[] GetDrugBenefitsRows() {
                // Must match RelationNameDrugs___DrugBenefits. The child rows are wrapped as
                // DrugBenefitsRow.
                C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Drugs - DrugBenefits");
                // Gives an empty array when there are no benefit rows.
                int count = c1DataRows.Length; DrugBenefitsRow[] rows = new DrugBenefitsRow[count];
                for (int i = 0; i < count; i++) { rows[i] = new DrugBenefitsRow(c1DataRows[i]); }
                return rows;
            }

            public static string RelationNameDrugs___DrugBenefits { get { return "Drugs - DrugBenefits"; } }
        }

        ///<summary>
        ///Represents a row in the DrugSideEffects table in the dataset.
        ///</summary>
        public class DrugSideEffectsRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal DrugSideEffectsRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugSideEffectsRow if the C1DataRow is used in a DrugSideEffects context.</summary>
            public new static DrugSideEffectsRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null for a null row or for a row whose full rowset name is not ds_drugs
                // / DrugSideEffects.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "DrugSideEffects") ? null : new DrugSideEffectsRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the DrugSideEffects table within the dataset.</summary>
            public static string TableViewName { get { return "DrugSideEffects"; } }
            
            /// <summary>Gets or sets the value of the DrugSideEffectKey column.</summary>
			public int DrugSideEffectKey {
                // In this table the key sits at index 0 and DrugKey at index 1. The positions
                // differ from DrugsRow, so indexes cannot be copied between wrappers.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugSideEffectKey column is NULL.</summary>
            public bool IsDrugSideEffectKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugSideEffectKey column's value to NULL.</summary>
            public void SetDrugSideEffectKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDrugSideEffectKey { get { return "DrugSideEffectKey"; } }

            /// <summary>Gets or sets the value of the DrugKey column.</summary>
			public int DrugKey {
                // This is the foreign key to Drugs. Changing it may re-point the row to another
                // parent through the "Drugs - DrugSideEffects" relation.
                get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DrugKey column is NULL.</summary>
            public bool IsDrugKeyNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DrugKey column's value to NULL.</summary>
            public void SetDrugKeyNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDrugKey { get { return "DrugKey"; } }

            /// <summary>Gets or sets the value of the SideEffectTypeKey column.</summary>
			public int SideEffectTypeKey {
                // Index 2 holds the key into the side-effect type lookup.
                get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the SideEffectTypeKey column is NULL.</summary>
            public bool IsSideEffectTypeKeyNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the SideEffectTypeKey column's value to NULL.</summary>
            public void SetSideEffectTypeKeyNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameSideEffectTypeKey { get { return "SideEffectTypeKey"; } }

            /// <summary>Gets or sets the value of the SeverityKey column.</summary>
			public int SeverityKey {
                // Index 3 holds the key into the severity lookup.
                get { return (int) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the SeverityKey column is NULL.</summary>
            public bool IsSeverityKeyNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the SeverityKey column's value to NULL.</summary>
            public void SetSeverityKeyNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameSeverityKey { get { return "SeverityKey"; } }

            /// <summary>Gets or sets the value of the SideEffectDesc column.</summary>
			public string SideEffectDesc {
                // Index 4. Check IsSideEffectDescNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
                set { _c1DataRow.SetFieldValue(4, value); }
            }

            /// <summary>Gets whether the SideEffectDesc column is NULL.</summary>
            public bool IsSideEffectDescNull() {
                return _c1DataRow.IsFieldValueNull(4);
            }

            ///<summary>Sets the SideEffectDesc column's value to NULL.</summary>
            public void SetSideEffectDescNull() {
               _c1DataRow.SetFieldValueNull(4);
            }

            public static string FieldNameSideEffectDesc { get { return "SideEffectDesc"; } }
            
            /// <summary>
            /// Gets the single parent row of this row referred to by the "Drugs - DrugSideEffects" foreign key relation.
            /// </summary>
            public DrugsRow GetDrugsRow() {
                // Uses the same relation name as DrugsRow.GetDrugSideEffectsRows, seen from the
                // child side.
                C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugSideEffects");
                // Returns null when no parent row matches, for example when DrugKey is null or
                // points to a missing drug. Callers must test for null before using the result.
                return c1DataRow == null ? null : new DrugsRow(c1DataRow);
            }
        }

        ///<summary>
        ///Represents a row in the DrugTreatmentDoses table in the dataset.
        ///</summary>
        public class DrugTreatmentDosesRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal DrugTreatmentDosesRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugTreatmentDosesRow if the C1DataRow is used in a DrugTreatmentDoses context.</summary>
            public new static DrugTreatmentDosesRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / DrugTreatmentDoses.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "DrugTreatmentDoses") ? null : new DrugTreatmentDosesRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the DrugTreatmentDoses table within the dataset.</summary>
            public static string TableViewName { get { return "DrugTreatmentDoses"; } }
            
            /// <summary>Gets or sets the value of the DrugTreatmentDoseKey column.</summary>
			public int DrugTreatmentDoseKey {
                // The key is at index 0, but here DrugKey is at index 2, after the description.
                // This ordering differs from the other child tables.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugTreatmentDoseKey column is NULL.</summary>
            public bool IsDrugTreatmentDoseKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugTreatmentDoseKey column's value to NULL.</summary>
            public void SetDrugTreatmentDoseKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDrugTreatmentDoseKey { get { return "DrugTreatmentDoseKey"; } }

            /// <summary>Gets or sets the value of the DrugTreatmentDoseDesc column.</summary>
			public string DrugTreatmentDoseDesc {
                // Index 1 is the description, not the foreign key as in the sibling tables.
                get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DrugTreatmentDoseDesc column is NULL.</summary>
            public bool IsDrugTreatmentDoseDescNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DrugTreatmentDoseDesc column's value to NULL.</summary>
            public void SetDrugTreatmentDoseDescNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDrugTreatmentDoseDesc { get { return "DrugTreatmentDoseDesc"; } }

            /// <summary>Gets or sets the value of the DrugKey column.</summary>
			public int DrugKey {
                // Index 2 is the foreign key to Drugs that the parent relation follows.
                get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the DrugKey column is NULL.</summary>
            public bool IsDrugKeyNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the DrugKey column's value to NULL.</summary>
            public void SetDrugKeyNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameDrugKey { get { return "DrugKey"; } }

            /// <summary>Gets or sets the value of the ActiveFlag column.</summary>
			public bool ActiveFlag {
                // Index 3. The bool unboxing needs a stored bool.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the ActiveFlag column is NULL.</summary>
            public bool IsActiveFlagNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the ActiveFlag column's value to NULL.</summary>
            public void SetActiveFlagNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

            /// <summary>Gets or sets the value of the AdultFlag column.</summary>
			public bool AdultFlag {
                // Index 4. AdultFlag and ChildFlag are independent columns; nothing here stops
                // both from being set or both cleared.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(4); }
                set { _c1DataRow.SetFieldValue(4, value); }
            }

            /// <summary>Gets whether the AdultFlag column is NULL.</summary>
            public bool IsAdultFlagNull() {
                return _c1DataRow.IsFieldValueNull(4);
            }

            ///<summary>Sets the AdultFlag column's value to NULL.</summary>
            public void SetAdultFlagNull() {
               _c1DataRow.SetFieldValueNull(4);
            }

            public static string FieldNameAdultFlag { get { return "AdultFlag"; } }

            /// <summary>Gets or sets the value of the ChildFlag column.</summary>
			public bool ChildFlag {
                // Index 5, with the same bool unboxing rule.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(5); }
                set { _c1DataRow.SetFieldValue(5, value); }
            }

            /// <summary>Gets whether the ChildFlag column is NULL.</summary>
            public bool IsChildFlagNull() {
                return _c1DataRow.IsFieldValueNull(5);
            }

            ///<summary>Sets the ChildFlag column's value to NULL.</summary>
            public void SetChildFlagNull() {
               _c1DataRow.SetFieldValueNull(5);
            }

            public static string FieldNameChildFlag { get { return "ChildFlag"; } }
            
            /// <summary>
            /// Gets the single parent row of this row referred to by the "Drugs - DrugTreatmentDoses" foreign key relation.
            /// </summary>
            public DrugsRow GetDrugsRow() {
                // Same relation name as DrugsRow.GetDrugTreatmentDosesRows.
                C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugTreatmentDoses");
                // Returns null when the row has no matching parent.
                return c1DataRow == null ? null : new DrugsRow(c1DataRow);
            }
        }

        ///<summary>
        ///Represents a row in the DrugRisks table in the dataset.
        ///</summary>
        public class DrugRisksRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal DrugRisksRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugRisksRow if the C1DataRow is used in a DrugRisks context.</summary>
            public new static DrugRisksRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / DrugRisks.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "DrugRisks") ? null : new DrugRisksRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the DrugRisks table within the dataset.</summary>
            public static string TableViewName { get { return "DrugRisks"; } }
            
            /// <summary>Gets or sets the value of the DrugRiskKey column.</summary>
			public int DrugRiskKey {
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugRiskKey column is NULL.</summary>
            public bool IsDrugRiskKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugRiskKey column's value to NULL.</summary>
            public void SetDrugRiskKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDrugRiskKey { get { return "DrugRiskKey"; } }

            /// <summary>Gets or sets the value of the DrugKey column.</summary>
			public int DrugKey {
                // Index 1 is the foreign key the parent relation follows.
                get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DrugKey column is NULL.</summary>
            public bool IsDrugKeyNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DrugKey column's value to NULL.</summary>
            public void SetDrugKeyNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDrugKey { get { return "DrugKey"; } }

            /// <summary>Gets or sets the value of the DrugRiskDesc column.</summary>
			public string DrugRiskDesc {
                // Index 2. Check IsDrugRiskDescNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the DrugRiskDesc column is NULL.</summary>
            public bool IsDrugRiskDescNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the DrugRiskDesc column's value to NULL.</summary>
            public void SetDrugRiskDescNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameDrugRiskDesc { get { return "DrugRiskDesc"; } }

            /// <summary>Gets or sets the value of the ActiveFlag column.</summary>
			public bool ActiveFlag {
                // Index 3, the last column mapped for this table.
                get { return (bool) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the ActiveFlag column is NULL.</summary>
            public bool IsActiveFlagNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the ActiveFlag column's value to NULL.</summary>
            public void SetActiveFlagNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
            
            /// <summary>
            /// Gets the single parent row of this row referred to by the "Drugs - DrugRisks" foreign key relation.
            /// </summary>
            public DrugsRow GetDrugsRow() {
                // Same relation name as DrugsRow.GetDrugRisksRows.
                C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugRisks");
                // Returns null when no parent matches.
                return c1DataRow == null ? null : new DrugsRow(c1DataRow);
            }
        }

        ///<summary>
        ///Represents a row in the Drug_SideEffectTypes table in the dataset.
        ///</summary>
        public class Drug_SideEffectTypesRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal Drug_SideEffectTypesRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate Drug_SideEffectTypesRow if the C1DataRow is used in a Drug_SideEffectTypes context.</summary>
            public new static Drug_SideEffectTypesRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / Drug_SideEffectTypes. This
                // name is distinct from DrugSideEffects.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "Drug_SideEffectTypes") ? null : new Drug_SideEffectTypesRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the Drug_SideEffectTypes table within the dataset.</summary>
            public static string TableViewName { get { return "Drug_SideEffectTypes"; } }
            
            /// <summary>Gets or sets the value of the SideEffectTypeKey column.</summary>
			public int SideEffectTypeKey {
                // Its values are the ones stored in DrugSideEffectsRow.SideEffectTypeKey.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the SideEffectTypeKey column is NULL.</summary>
            public bool IsSideEffectTypeKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the SideEffectTypeKey column's value to NULL.</summary>
            public void SetSideEffectTypeKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameSideEffectTypeKey { get { return "SideEffectTypeKey"; } }

            /// <summary>Gets or sets the value of the SideEffectTypeDesc column.</summary>
			public string SideEffectTypeDesc {
                // Index 1. Check IsSideEffectTypeDescNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the SideEffectTypeDesc column is NULL.</summary>
            public bool IsSideEffectTypeDescNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the SideEffectTypeDesc column's value to NULL.</summary>
            public void SetSideEffectTypeDescNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameSideEffectTypeDesc { get { return "SideEffectTypeDesc"; } }
            
        }

        ///<summary>
        ///Represents a row in the Drug_Severity table in the dataset.
        ///</summary>
        public class Drug_SeverityRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal Drug_SeverityRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate Drug_SeverityRow if the C1DataRow is used in a Drug_Severity context.</summary>
            public new static Drug_SeverityRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / Drug_Severity.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "Drug_Severity") ? null : new Drug_SeverityRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the Drug_Severity table within the dataset.</summary>
            public static string TableViewName { get { return "Drug_Severity"; } }
            
            /// <summary>Gets or sets the value of the SeverityKey column.</summary>
			public int SeverityKey {
                // Its values are the ones stored in DrugSideEffectsRow.SeverityKey.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the SeverityKey column is NULL.</summary>
            public bool IsSeverityKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the SeverityKey column's value to NULL.</summary>
            public void SetSeverityKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameSeverityKey { get { return "SeverityKey"; } }

            /// <summary>Gets or sets the value of the SeverityDesc column.</summary>
			public string SeverityDesc {
                // Index 1. Check IsSeverityDescNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the SeverityDesc column is NULL.</summary>
            public bool IsSeverityDescNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the SeverityDesc column's value to NULL.</summary>
            public void SetSeverityDescNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameSeverityDesc { get { return "SeverityDesc"; } }
            
        }

        ///<summary>
        ///Represents a row in the Drug_disorders table in the dataset.
        ///</summary>
        public class Drug_disordersRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal Drug_disordersRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate Drug_disordersRow if the C1DataRow is used in a Drug_disorders context.</summary>
            public new static Drug_disordersRow Obj(C1.Data.C1DataRow c1DataRow) {
                // The rowset name uses a lowercase "disorders". The check compares against this
                // exact text, which differs from the DrugDisorders link table.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "Drug_disorders") ? null : new Drug_disordersRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the Drug_disorders table within the dataset.</summary>
            public static string TableViewName { get { return "Drug_disorders"; } }
            
            /// <summary>Gets or sets the value of the DisorderKey column.</summary>
			public int DisorderKey {
                // Its values are the ones stored in DrugDisordersRow.Disorderkey.
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DisorderKey column is NULL.</summary>
            public bool IsDisorderKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DisorderKey column's value to NULL.</summary>
            public void SetDisorderKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDisorderKey { get { return "DisorderKey"; } }

            /// <summary>Gets or sets the value of the DisorderName column.</summary>
			public string DisorderName {
                // Index 1. Check IsDisorderNameNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DisorderName column is NULL.</summary>
            public bool IsDisorderNameNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DisorderName column's value to NULL.</summary>
            public void SetDisorderNameNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDisorderName { get { return "DisorderName"; } }
            
        }

        ///<summary>
        ///Represents a row in the DrugDisorders table in the dataset.
        ///</summary>
        public class DrugDisordersRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal DrugDisordersRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugDisordersRow if the C1DataRow is used in a DrugDisorders context.</summary>
            public new static DrugDisordersRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / DrugDisorders, the link table
                // between drugs and disorders.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "DrugDisorders") ? null : new DrugDisordersRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the DrugDisorders table within the dataset.</summary>
            public static string TableViewName { get { return "DrugDisorders"; } }
            
            /// <summary>Gets or sets the value of the DrugDisorderKey column.</summary>
			public int DrugDisorderKey {
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugDisorderKey column is NULL.</summary>
            public bool IsDrugDisorderKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugDisorderKey column's value to NULL.</summary>
            public void SetDrugDisorderKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDrugDisorderKey { get { return "DrugDisorderKey"; } }

            /// <summary>Gets or sets the value of the Drugkey column.</summary>
			public int Drugkey {
                // The column name uses a lowercase "k", as FieldNameDrugkey shows. Lookups by name
                // must use that spelling, not "DrugKey".
                get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the Drugkey column is NULL.</summary>
            public bool IsDrugkeyNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the Drugkey column's value to NULL.</summary>
            public void SetDrugkeyNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            /// <summary>
            /// The name differs in case from the DrugKey columns of the other tables.
            /// </summary>
            public static string FieldNameDrugkey { get { return "Drugkey"; } }

            /// <summary>Gets or sets the value of the Disorderkey column.</summary>
			public int Disorderkey {
                // Also spelled with a lowercase "k", unlike DisorderKey in Drug_disordersRow.
                get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the Disorderkey column is NULL.</summary>
            public bool IsDisorderkeyNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the Disorderkey column's value to NULL.</summary>
            public void SetDisorderkeyNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameDisorderkey { get { return "Disorderkey"; } }

            /// <summary>Gets or sets the value of the ActiveFlag column.</summary>
			public bool ActiveFlag {
                get { return (bool) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the ActiveFlag column is NULL.</summary>
            public bool IsActiveFlagNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the ActiveFlag column's value to NULL.</summary>
            public void SetActiveFlagNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

            /// <summary>Gets or sets the value of the Notes column.</summary>
			public string Notes {
                // Index 4. Check IsNotesNull first.
                get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
                set { _c1DataRow.SetFieldValue(4, value); }
            }

            /// <summary>Gets whether the Notes column is NULL.</summary>
            public bool IsNotesNull() {
                return _c1DataRow.IsFieldValueNull(4);
            }

            ///<summary>Sets the Notes column's value to NULL.</summary>
            public void SetNotesNull() {
               _c1DataRow.SetFieldValueNull(4);
            }

            public static string FieldNameNotes { get { return "Notes"; } }

            /// <summary>Gets or sets the value of the SeqNbr column.</summary>
			public int SeqNbr {
                // Index 5. Nothing in this wrapper enforces that sequence numbers are unique or
                // contiguous.
                get { return (int) _c1DataRow.GetFieldValueNotNull(5); }
                set { _c1DataRow.SetFieldValue(5, value); }
            }

            /// <summary>Gets whether the SeqNbr column is NULL.</summary>
            public bool IsSeqNbrNull() {
                return _c1DataRow.IsFieldValueNull(5);
            }

            ///<summary>Sets the SeqNbr column's value to NULL.</summary>
            public void SetSeqNbrNull() {
               _c1DataRow.SetFieldValueNull(5);
            }

            public static string FieldNameSeqNbr { get { return "SeqNbr"; } }
            
            /// <summary>
            /// Gets the single parent row of this row referred to by the "Drugs - DrugDisorders" foreign key relation.
            /// </summary>
            public DrugsRow GetDrugsRow() {
                // Same relation name as DrugsRow.GetDrugDisordersRows.
                C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugDisorders");
                // Returns null when no parent matches.
                return c1DataRow == null ? null : new DrugsRow(c1DataRow);
            }
        }

        ///<summary>
        ///Represents a row in the DrugImages table in the dataset.
        ///</summary>
        public class DrugImagesRow {
            private C1.Data.C1DataRow _c1DataRow;

            internal DrugImagesRow(C1.Data.C1DataRow c1DataRow) {
                _c1DataRow = c1DataRow;
            }

            ///<summary> Gets the appropriate DrugImagesRow if the C1DataRow is used in a DrugImages context.</summary>
            public new static DrugImagesRow Obj(C1.Data.C1DataRow c1DataRow) {
                // Returns null unless the row belongs to ds_drugs / DrugImages.
                return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_drugs", "DrugImages") ? null : new DrugImagesRow(c1DataRow);
            }

            ///<summary>Gets the underlying C1DataRow object.</summary>
            public C1.Data.C1DataRow Row { get	{ return _c1DataRow; } }

            ///<summary>Gets the name of the row type for a row of the DrugImages table within the dataset.</summary>
            public static string TableViewName { get { return "DrugImages"; } }
            
            /// <summary>Gets or sets the value of the DrugImageKey column.</summary>
			public int DrugImageKey {
                get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
                set { _c1DataRow.SetFieldValue(0, value); }
            }

            /// <summary>Gets whether the DrugImageKey column is NULL.</summary>
            public bool IsDrugImageKeyNull() {
                return _c1DataRow.IsFieldValueNull(0);
            }

            ///<summary>Sets the DrugImageKey column's value to NULL.</summary>
            public void SetDrugImageKeyNull() {
               _c1DataRow.SetFieldValueNull(0);
            }

            public static string FieldNameDrugImageKey { get { return "DrugImageKey"; } }

            /// <summary>Gets or sets the value of the DrugKey column.</summary>
			public int DrugKey {
                get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
                set { _c1DataRow.SetFieldValue(1, value); }
            }

            /// <summary>Gets whether the DrugKey column is NULL.</summary>
            public bool IsDrugKeyNull() {
                return _c1DataRow.IsFieldValueNull(1);
            }

            ///<summary>Sets the DrugKey column's value to NULL.</summary>
            public void SetDrugKeyNull() {
               _c1DataRow.SetFieldValueNull(1);
            }

            public static string FieldNameDrugKey { get { return "DrugKey"; } }

            /// <summary>Gets or sets the value of the DrugImage column.</summary>
			public byte[] DrugImage {
                // Returns the stored byte array cast directly. Check IsDrugImageNull first,
                // because the cast needs a byte[] to be stored here.
                get { return (byte[]) _c1DataRow.GetFieldValueNotNull(2); }
                // Stores the array reference that is passed in.
                set { _c1DataRow.SetFieldValue(2, value); }
            }

            /// <summary>Gets whether the DrugImage column is NULL.</summary>
            public bool IsDrugImageNull() {
                return _c1DataRow.IsFieldValueNull(2);
            }

            ///<summary>Sets the DrugImage column's value to NULL.</summary>
            public void SetDrugImageNull() {
               _c1DataRow.SetFieldValueNull(2);
            }

            public static string FieldNameDrugImage { get { return "DrugImage"; } }

            /// <summary>Gets or sets the value of the DrugImageName column.</summary>
			public string DrugImageName {
                // Index 3. Check IsDrugImageNameNull before reading.
                get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
                set { _c1DataRow.SetFieldValue(3, value); }
            }

            /// <summary>Gets whether the DrugImageName column is NULL.</summary>
            public bool IsDrugImageNameNull() {
                return _c1DataRow.IsFieldValueNull(3);
            }

            ///<summary>Sets the DrugImageName column's value to NULL.</summary>
            public void SetDrugImageNameNull() {
               _c1DataRow.SetFieldValueNull(3);
            }

            public static string FieldNameDrugImageName { get { return "DrugImageName"; } }

            /// <summary>Gets or sets the value of the DrugImageNotes column.</summary>
			public string DrugImageNotes {
                // Index 4, the last column mapped for this table.
                get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
                set { _c1DataRow.SetFieldValue(4, value); }
            }

            /// <summary>Gets whether the DrugImageNotes column is NULL.</summary>
            public bool IsDrugImageNotesNull() {
                return _c1DataRow.IsFieldValueNull(4);
            }

            ///<summary>Sets the DrugImageNotes column's value to NULL.</summary>
            public void SetDrugImageNotesNull() {
               _c1DataRow.SetFieldValueNull(4);
            }

            public static string FieldNameDrugImageNotes { get { return "DrugImageNotes"; } }
            
            /// <summary>
            /// Gets the single parent row of this row referred to by the "Drugs - DrugImages" foreign key relation.
            /// </summary>
            public DrugsRow GetDrugsRow() {
                // Same relation name as DrugsRow.GetDrugImagesRows.
                C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugImages");
                // Returns null when no parent row matches.
                return c1DataRow == null ? null : new DrugsRow(c1DataRow);
            }
        }
    }
}
