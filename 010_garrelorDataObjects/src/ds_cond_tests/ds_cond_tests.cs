/*
 * Wraps rows of the ds_cond_tests data set in typed classes, one per table, each keeping a single
 * C1DataRow and reading or writing its columns by fixed ordinal. A caller gets a wrapper from the
 * static Obj factory, which returns null unless the row belongs to the expected rowset. Wrappers
 * also come from navigation methods that follow named relations to parent or child rows and wrap
 * whatever rows come back. A wrapper holds no state besides the row reference, so each setter
 * writes straight into that row and two wrappers over the same row see each other's changes.
 */
namespace garrelor.DataObjects.ds_cond_tests
{
    using System;

    /// <summary>
    /// Holds one FitTests row whose mapped columns sit at ordinals 0 to 7, in the order the
    /// properties appear. It reaches four child tables and one parent table through relation names.
    /// </summary>
    public class FitTestsRow
    {
        /// <summary>
        /// The only field. All properties and navigation methods go through this row, and the class
        /// never replaces it after construction.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal, so outside code must use Obj. The navigation methods in this namespace call
        /// this constructor directly and so skip the rowset-name check that Obj does.
        /// </summary>
        internal FitTestsRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Returns null for a null row and also for a row from another table. For example, passing
        /// a FitTestResources row gives null rather than a FitTestsRow that would read mismatched
        /// columns by ordinal.
        /// </summary>
        public static FitTestsRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("ds_cond_tests", "FitTests")))
            {
                return null;
            }
            return new FitTestsRow(row);
        }

        /// <summary>
        /// Exposes the wrapped row to code that needs the untyped C1DataRow calls.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        /// Static names such as this one and the FieldName constants let code refer to the table
        /// and its columns by string without an instance.
        /// </summary>
        public static string TableViewName
        {
            get
            {
                return "FitTests";
            }
        }

        /// <summary>
        /// Each getter casts the value at its ordinal straight to the property type, so the ordinal
        /// must match the table's column order or the property reads the wrong column. Call the
        /// matching Is...Null method first when a column may hold null.
        /// </summary>
        public int FitTestKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsFitTestKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetFitTestKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameFitTestKey
        {
            get
            {
                return "FitTestKey";
            }
        }

        public string FitTestDesc
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsFitTestDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetFitTestDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameFitTestDesc
        {
            get
            {
                return "FitTestDesc";
            }
        }

        /// <summary>
        /// Unboxed straight to bool, so the stored value has to be a boxed bool. Columns 1, 3 and 4
        /// are strings and need the same direct cast.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return ((bool)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        public string Objective
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(3));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsObjectiveNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetObjectiveNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameObjective
        {
            get
            {
                return "Objective";
            }
        }

        public string Analysis
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(4));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsAnalysisNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetAnalysisNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameAnalysis
        {
            get
            {
                return "Analysis";
            }
        }

        /// <summary>
        /// Circuits and Rest are ints at ordinals 5 and 6. Swapping their ordinals would silently
        /// exchange the two values, because both have the same type.
        /// </summary>
        public int Circuits
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(5));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsCircuitsNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetCircuitsNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameCircuits
        {
            get
            {
                return "Circuits";
            }
        }

        public int Rest
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(6));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsRestNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetRestNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameRest
        {
            get
            {
                return "Rest";
            }
        }

        /// <summary>
        /// Ordinal 7 is the last column this wrapper maps. The parent row is reached through
        /// GetCondTest_FitnessType_InfoRow, not through this field.
        /// </summary>
        public int FitnessTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(7));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsFitnessTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetFitnessTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameFitnessTypeKey
        {
            get
            {
                return "FitnessTypeKey";
            }
        }

        /// <summary>
        /// Builds a wrapper array the same length as the child rows and in the same order. Three
        /// child rows give a three-element array whose element i wraps rows[i]. A row with no
        /// children gives an empty array, not null.
        /// </summary>
        public FitTestResourcesRow[] GetFitTestResourcesRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestResources");
            int length = rows.Length;
            // Length is never negative, so the unsigned conversion keeps its value and the array
            // matches the child count exactly.
            FitTestResourcesRow[] r = new FitTestResourcesRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new FitTestResourcesRow(rows[i]);
            }
            return r;
        }

        /// <summary>
        /// Relation-name properties repeat the literals passed to GetChildRows and GetParentRow.
        /// Renaming a relation means changing both the literal and this property.
        /// </summary>
        public static string RelationNameFitTests___FitTestResources
        {
            get
            {
                return "FitTests - FitTestResources";
            }
        }

        public FitTestConductRow[] GetFitTestConductRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestConduct");
            int length = rows.Length;
            FitTestConductRow[] r = new FitTestConductRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new FitTestConductRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameFitTests___FitTestConduct
        {
            get
            {
                return "FitTests - FitTestConduct";
            }
        }

        public FitTestImagesRow[] GetFitTestImagesRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestImages");
            int length = rows.Length;
            FitTestImagesRow[] r = new FitTestImagesRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new FitTestImagesRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameFitTests___FitTestImages
        {
            get
            {
                return "FitTests - FitTestImages";
            }
        }

        public FitTestUOMmetricsRow[] GetFitTestUOMmetricsRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestUOMmetrics");
            int length = rows.Length;
            FitTestUOMmetricsRow[] r = new FitTestUOMmetricsRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new FitTestUOMmetricsRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameFitTests___FitTestUOMmetrics
        {
            get
            {
                return "FitTests - FitTestUOMmetrics";
            }
        }

        /// <summary>
        /// Returns null when the relation yields no parent row, so callers must test the result
        /// before using it.
        /// </summary>
        public CondTest_FitnessType_InfoRow GetCondTest_FitnessType_InfoRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("CondTest_FitnessType_Info - FitTests");
            if ((row == null))
            {
                return null;
            }
            return new CondTest_FitnessType_InfoRow(row);
        }
    }

    /// <summary>
    /// Holds one FitTestResources row. FitTestKey is at ordinal 1 here but at ordinal 0 in
    /// FitTestsRow, so ordinals belong to each table even when field names match.
    /// </summary>
    public class FitTestResourcesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal FitTestResourcesRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Same guard as FitTestsRow.Obj, checked against the FitTestResources table name.
        /// </summary>
        public static FitTestResourcesRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("ds_cond_tests", "FitTestResources")))
            {
                return null;
            }
            return new FitTestResourcesRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return "FitTestResources";
            }
        }

        public int FitTestResourceKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsFitTestResourceKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetFitTestResourceKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameFitTestResourceKey
        {
            get
            {
                return "FitTestResourceKey";
            }
        }

        public int FitTestKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsFitTestKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetFitTestKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameFitTestKey
        {
            get
            {
                return "FitTestKey";
            }
        }

        public int ResourceKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsResourceKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetResourceKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameResourceKey
        {
            get
            {
                return "ResourceKey";
            }
        }

        public bool ActiveFlag
        {
            get
            {
                return ((bool)this._c1DataRow.GetFieldValueNotNull(3));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        public string Notes
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(4));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// Unboxed straight to float, so the column value must be a boxed float. A boxed double or
        /// decimal would fail the cast.
        /// </summary>
        public float Quantity
        {
            get
            {
                return ((float)this._c1DataRow.GetFieldValueNotNull(5));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsQuantityNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetQuantityNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameQuantity
        {
            get
            {
                return "Quantity";
            }
        }

        /// <summary>
        /// Walks the relation that FitTestsRow.GetFitTestResourcesRows uses, but upward, so each
        /// resource row returned there leads back to the same test here. Returns null when the
        /// relation gives no parent.
        /// </summary>
        public FitTestsRow GetFitTestsRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("FitTests - FitTestResources");
            if ((row == null))
            {
                return null;
            }
            return new FitTestsRow(row);
        }
    }
}
