// Stand-in for the C1 data runtime's row: wraps one row of a C1DataSet table for the typed row classes.
using System;
using System.Data;
using System.Linq;

namespace C1.Data
{
    public partial class C1DataRow
    {
        public C1DataRow(DataRow row)
        {
            DataRow = row;
        }

        private DataRow DataRow { get; }

        public object this[int index]
        {
            get { return DataRow[index]; }
            set { DataRow[index] = value; }
        }

        public object this[string fieldName]
        {
            get { return DataRow[fieldName]; }
            set { DataRow[fieldName] = value; }
        }

        public object GetFieldValueNotNull(int index)
        {
            return DataRow[index];
        }

        public void SetFieldValue(int index, object value)
        {
            DataRow[index] = value ?? DBNull.Value;
        }

        public bool IsFieldValueNull(int index)
        {
            return DataRow.IsNull(index);
        }

        public void SetFieldValueNull(int index)
        {
            DataRow[index] = DBNull.Value;
        }

        // True when the row belongs to rowset `rowset` of data set `dataSet` ("" = schema level).
        public bool CheckFullRowsetName(string dataSet, string rowset)
        {
            C1DataSet ds = DataRow.Table.DataSet as C1DataSet;
            return ds != null && ds.DataSetDefName == dataSet && DataRow.Table.TableName == rowset;
        }

        public C1DataRow GetParentRow(string relationName)
        {
            DataRelation relation = DataRow.Table.ParentRelations[relationName];
            DataRow parent = relation == null ? null : DataRow.GetParentRow(relation);
            return parent == null ? null : new C1DataRow(parent);
        }

        public C1DataRow[] GetChildRows(string relationName)
        {
            DataRelation relation = DataRow.Table.ChildRelations[relationName];
            if (relation == null)
                return new C1DataRow[0];
            return DataRow.GetChildRows(relation).Select(r => new C1DataRow(r)).ToArray();
        }
    }
}
