/*
 * Gives typed access to one row of the Testgrp_Studies rowset: key, name, start and end dates, and
 * a study type description, at column positions 0 to 4. The static Obj factory checks a row before
 * wrapping it. GetStudyTestGroupsRows follows a named relation from this row down to its child
 * rows and wraps each one.
 */
using System;
using C1.Data;

namespace ixnolix.DataObjects
{
    public class Testgrp_StudiesRow
    {
        private C1DataRow _c1DataRow;
        internal Testgrp_StudiesRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Yields null instead of a wrapper when the row is null or belongs to another rowset, so
		/// callers must test the result before using it.
		/// </summary>
		public static Testgrp_StudiesRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("", TableName))
                return null;
            return new Testgrp_StudiesRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "Testgrp_Studies"; } }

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

        /// <summary>
        /// The property type is DateTime, a value type that cannot hold null. A null date is
        /// therefore detected and set only through IsStudyStartDateNull and SetStudyStartDateNull,
        /// and the same applies to StudyEndDate.
        /// </summary>
        public DateTime StudyStartDate
        {
            get { return (DateTime)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsStudyStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetStudyStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameStudyStartDate { get { return "StudyStartDate"; } }

        public DateTime StudyEndDate
        {
            get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsStudyEndDateNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetStudyEndDateNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameStudyEndDate { get { return "StudyEndDate"; } }

        public string StudyTypeDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }
        public bool IsStudyTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetStudyTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameStudyTypeDesc { get { return "StudyTypeDesc"; } }

        public StudyTestGroupsRow[] GetStudyTestGroupsRows()
        {
            // This literal must stay identical to RelationNameTestgrp_Studies___StudyTestGroups
            // below. If only one of them is edited, callers that look the relation up by the
            // constant and this method will name different relations.
            C1DataRow[] cchilds = _c1DataRow.GetChildRows("Testgrp_Studies - StudyTestGroups");
            int len = cchilds.Length;
            StudyTestGroupsRow[] childs = new StudyTestGroupsRow[len];
            // Children are wrapped through the internal constructor, not Obj, so no rowset name
            // check runs on them. With zero child rows the loop body never runs and a zero-length
            // array is returned. For example, two child rows give a two-element array in the order
            // GetChildRows returned them.
            for (int i = 0; i < len; ++i) childs[i] = new StudyTestGroupsRow(cchilds[i]);
            return childs;
        }
        public static string RelationNameTestgrp_Studies___StudyTestGroups { get { return "Testgrp_Studies - StudyTestGroups"; } }
    }
}
