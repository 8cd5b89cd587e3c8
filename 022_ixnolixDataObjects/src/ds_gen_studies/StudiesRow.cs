/*
 * Presents one row of the Studies view under ds_gen_studies as twenty typed properties, columns 0
 * through 19. They cover identity, dates, counts and free-text protocol sections. Each column has
 * a property, a null test, a null setter and a field name constant, all bound to the same index.
 * Obj validates and wraps a raw row. The two Get...Rows methods follow named relations to child
 * rows and wrap them. StudyQuestionsRow.GetStudiesRow walks the first of those relations back up
 * to this type.
 */
using System;
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class StudiesRow
    {
        private C1DataRow _c1DataRow;
        internal StudiesRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Only a non-null row whose full rowset name matches ds_gen_studies and Studies gets a
		/// wrapper; anything else returns null.
		/// </summary>
		public static StudiesRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new StudiesRow(r);
        }
        /// <summary>
        /// Returns the very row the wrapper was built over. Writes through this reference and
        /// through the typed properties therefore act on one row.
        /// </summary>
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "Studies"; } }

        /// <summary>
        /// Column 0. StudyQuestionsRow stores a StudyKey at index 2, but the child lookups below go
        /// through named relations and never read these properties.
        /// </summary>
        public int StudyKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsStudyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameStudyKey { get { return "StudyKey"; } }

        public string StudyName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsStudyNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetStudyNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameStudyName { get { return "StudyName"; } }

        public string StudyDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsStudyDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetStudyDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameStudyDesc { get { return "StudyDesc"; } }

        /// <summary>
        /// Unboxed as bool, so the column must hold a boolean value. A null flag has no true or
        /// false reading here and is found only through IsStudyActiveFlagNull.
        /// </summary>
        public bool StudyActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsStudyActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetStudyActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameStudyActiveFlag { get { return "StudyActiveFlag"; } }

        /// <summary>
        /// Column 4. StudyQuestionsRow has its own SeqNo at index 3, so the same field name maps to
        /// different indexes in different wrapper types.
        /// </summary>
        public int SeqNo
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }
        public bool IsSeqNoNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetSeqNoNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameSeqNo { get { return "SeqNo"; } }

        /// <summary>
        /// StudyStartDate and StudyEndDate sit at 5 and 6 here but at 2 and 3 in
        /// Testgrp_StudiesRow. Copying accessors between these types must carry that index change.
        /// </summary>
        public DateTime StudyStartDate
        {
            get { return (DateTime)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }
        public bool IsStudyStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetStudyStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameStudyStartDate { get { return "StudyStartDate"; } }

        public DateTime StudyEndDate
        {
            get { return (DateTime)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }
        public bool IsStudyEndDateNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetStudyEndDateNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameStudyEndDate { get { return "StudyEndDate"; } }

        /// <summary>
        /// Column 7, an int.
        /// </summary>
        public int StudyTypeKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }
        public bool IsStudyTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetStudyTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameStudyTypeKey { get { return "StudyTypeKey"; } }

        /// <summary>
        /// SitesNbr, PlannedSubjects and EvaluableSubjects occupy 8, 9 and 10. This class enforces
        /// no range or relation between them, and any assigned int goes straight to SetFieldValue.
        /// </summary>
        public int SitesNbr
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); }
        }
        public bool IsSitesNbrNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }
        public void SetSitesNbrNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameSitesNbr { get { return "SitesNbr"; } }

        public int PlannedSubjects
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(9); }
            set { _c1DataRow.SetFieldValue(9, value); }
        }
        public bool IsPlannedSubjectsNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }
        public void SetPlannedSubjectsNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }
        public static string FieldNamePlannedSubjects { get { return "PlannedSubjects"; } }

        public int EvaluableSubjects
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
            set { _c1DataRow.SetFieldValue(10, value); }
        }
        public bool IsEvaluableSubjectsNull()
        {
            return _c1DataRow.IsFieldValueNull(10);
        }
        public void SetEvaluableSubjectsNull()
        {
            _c1DataRow.SetFieldValueNull(10);
        }
        public static string FieldNameEvaluableSubjects { get { return "EvaluableSubjects"; } }

        /// <summary>
        /// Columns 11 through 19 are nine free-text sections that all use the same pattern. The
        /// getter casts straight to string, and nulls are reported through the paired Is...Null
        /// method.
        /// </summary>
        public string Objectives
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(11); }
            set { _c1DataRow.SetFieldValue(11, value); }
        }
        public bool IsObjectivesNull()
        {
            return _c1DataRow.IsFieldValueNull(11);
        }
        public void SetObjectivesNull()
        {
            _c1DataRow.SetFieldValueNull(11);
        }
        public static string FieldNameObjectives { get { return "Objectives"; } }

        public string StudyDesign
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(12); }
            set { _c1DataRow.SetFieldValue(12, value); }
        }
        public bool IsStudyDesignNull()
        {
            return _c1DataRow.IsFieldValueNull(12);
        }
        public void SetStudyDesignNull()
        {
            _c1DataRow.SetFieldValueNull(12);
        }
        public static string FieldNameStudyDesign { get { return "StudyDesign"; } }

        public string Population
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(13); }
            set { _c1DataRow.SetFieldValue(13, value); }
        }
        public bool IsPopulationNull()
        {
            return _c1DataRow.IsFieldValueNull(13);
        }
        public void SetPopulationNull()
        {
            _c1DataRow.SetFieldValueNull(13);
        }
        public static string FieldNamePopulation { get { return "Population"; } }

        public string Dose
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(14); }
            set { _c1DataRow.SetFieldValue(14, value); }
        }
        public bool IsDoseNull()
        {
            return _c1DataRow.IsFieldValueNull(14);
        }
        public void SetDoseNull()
        {
            _c1DataRow.SetFieldValueNull(14);
        }
        public static string FieldNameDose { get { return "Dose"; } }

        public string InclusionCriteria
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(15); }
            set { _c1DataRow.SetFieldValue(15, value); }
        }
        public bool IsInclusionCriteriaNull()
        {
            return _c1DataRow.IsFieldValueNull(15);
        }
        public void SetInclusionCriteriaNull()
        {
            _c1DataRow.SetFieldValueNull(15);
        }
        public static string FieldNameInclusionCriteria { get { return "InclusionCriteria"; } }

        public string ExclusionCriteria
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(16); }
            set { _c1DataRow.SetFieldValue(16, value); }
        }
        public bool IsExclusionCriteriaNull()
        {
            return _c1DataRow.IsFieldValueNull(16);
        }
        public void SetExclusionCriteriaNull()
        {
            _c1DataRow.SetFieldValueNull(16);
        }
        public static string FieldNameExclusionCriteria { get { return "ExclusionCriteria"; } }

        public string EfficacyParameters
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(17); }
            set { _c1DataRow.SetFieldValue(17, value); }
        }
        public bool IsEfficacyParametersNull()
        {
            return _c1DataRow.IsFieldValueNull(17);
        }
        public void SetEfficacyParametersNull()
        {
            _c1DataRow.SetFieldValueNull(17);
        }
        public static string FieldNameEfficacyParameters { get { return "EfficacyParameters"; } }

        public string SafetyParameters
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(18); }
            set { _c1DataRow.SetFieldValue(18, value); }
        }
        public bool IsSafetyParametersNull()
        {
            return _c1DataRow.IsFieldValueNull(18);
        }
        public void SetSafetyParametersNull()
        {
            _c1DataRow.SetFieldValueNull(18);
        }
        public static string FieldNameSafetyParameters { get { return "SafetyParameters"; } }

        public string StatisticalMethods
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(19); }
            set { _c1DataRow.SetFieldValue(19, value); }
        }
        public bool IsStatisticalMethodsNull()
        {
            return _c1DataRow.IsFieldValueNull(19);
        }
        public void SetStatisticalMethodsNull()
        {
            _c1DataRow.SetFieldValueNull(19);
        }
        public static string FieldNameStatisticalMethods { get { return "StatisticalMethods"; } }

        /// <summary>
        /// Each child row is wrapped through the internal constructor, which skips Obj's rowset
        /// check. An empty child set gives a zero-length array. For example, a study with three
        /// related question rows returns three wrappers in the order GetChildRows supplied them.
        /// </summary>
        public StudyQuestionsRow[] GetStudyQuestionsRows()
        {
            // This string must match RelationNameStudies___StudyQuestions and the name
            // StudyQuestionsRow.GetStudiesRow passes to GetParentRow. Otherwise the downward and
            // upward navigation no longer use the same relation.
            C1DataRow[] cchilds = _c1DataRow.GetChildRows("Studies - StudyQuestions");
            int len = cchilds.Length;
            StudyQuestionsRow[] childs = new StudyQuestionsRow[len];
            for (int i = 0; i < len; ++i) childs[i] = new StudyQuestionsRow(cchilds[i]);
            return childs;
        }
        public static string RelationNameStudies___StudyQuestions { get { return "Studies - StudyQuestions"; } }

        /// <summary>
        /// Works like GetStudyQuestionsRows over the Studies - StudyTestGroups relation.
        /// Testgrp_StudiesRow has a method of the same name bound to a different relation string,
        /// so the two methods are not interchangeable.
        /// </summary>
        public StudyTestGroupsRow[] GetStudyTestGroupsRows()
        {
            C1DataRow[] cchilds = _c1DataRow.GetChildRows("Studies - StudyTestGroups");
            int len = cchilds.Length;
            StudyTestGroupsRow[] childs = new StudyTestGroupsRow[len];
            for (int i = 0; i < len; ++i) childs[i] = new StudyTestGroupsRow(cchilds[i]);
            return childs;
        }
        public static string RelationNameStudies___StudyTestGroups { get { return "Studies - StudyTestGroups"; } }
    }
}
