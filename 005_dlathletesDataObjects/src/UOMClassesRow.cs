using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'UOMClasses' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class UOMClassesRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// The wrapper keeps only this reference; values always come from the row.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		internal UOMClassesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static UOMClassesRow Obj(C1.Data.C1DataRow row)
		{
			// A row must belong to "UOMClasses" to be wrapped by this factory.
			if ((row == null) || (!row.CheckFullRowsetName("", "UOMClasses")))
				return null;
			else
				return new UOMClassesRow(row);
		}
		#endregion
		#region Access To Underlying DataRow ......................................

		/// <summary>
		/// This property gives you access to the underlying data row.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		#endregion
		#region TableName

		/// <summary>
		/// Name of the underlying data table
		/// </summary>
		public static string TableName
		{
			get {return "UOMClasses";}
		}
		#endregion
		#region UOMClassKey:Int32(0:10) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'UOMClassKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 UOMClassKey
		{
			get
			{
				// This key is what AthletesRow.UOMClassKey refers to through the "UOMClasses -
				// Athletes" relation.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'UOMClassKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'UOMClassKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'UOMClassKey'
		/// </summary>
		public static string FieldNameUOMClassKey {get {return "UOMClassKey";}}
		#endregion
		#region UOMClassDesc:String(1:50) .........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'UOMClassDesc', Type: 'String', Offset: '1'.
		/// </summary>
		public String UOMClassDesc
		{
			get
			{
				// The description is read as a string. Check IsUOMClassDescNull to detect a
				// missing value.
				return (String)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'UOMClassDesc' Type: 'String', Offset: '1'.
		/// </summary>
		public bool IsUOMClassDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets DataRow field to null: 'UOMClassDesc' Type: 'String', Offset: '1'.
		/// </summary>
		public void SetUOMClassDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the field name: 'UOMClassDesc'
		/// </summary>
		public static string FieldNameUOMClassDesc {get {return "UOMClassDesc";}}
		#endregion
		#region UOMClassActiveFlag:Boolean(2:10) ..................................

		/// <summary>
		/// Typed accessor for DataRow field: 'UOMClassActiveFlag', Type: 'Boolean', Offset: '2'.
		/// </summary>
		public Boolean UOMClassActiveFlag
		{
			get
			{
				// The four Boolean flags are independent fields. No code here requires exactly one
				// of MetricFlag, USFlag or NotApplicflag to be set.
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'UOMClassActiveFlag' Type: 'Boolean', Offset: '2'.
		/// </summary>
		public bool IsUOMClassActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'UOMClassActiveFlag' Type: 'Boolean', Offset: '2'.
		/// </summary>
		public void SetUOMClassActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'UOMClassActiveFlag'
		/// </summary>
		public static string FieldNameUOMClassActiveFlag {get {return "UOMClassActiveFlag";}}
		#endregion
		#region MetricFlag:Boolean(3:10) ..........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'MetricFlag', Type: 'Boolean', Offset: '3'.
		/// </summary>
		public Boolean MetricFlag
		{
			get
			{
				// The stored value must be a bool for the unboxing cast to work; null must be
				// tested first.
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'MetricFlag' Type: 'Boolean', Offset: '3'.
		/// </summary>
		public bool IsMetricFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets DataRow field to null: 'MetricFlag' Type: 'Boolean', Offset: '3'.
		/// </summary>
		public void SetMetricFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the field name: 'MetricFlag'
		/// </summary>
		public static string FieldNameMetricFlag {get {return "MetricFlag";}}
		#endregion
		#region USFlag:Boolean(4:10) ..............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'USFlag', Type: 'Boolean', Offset: '4'.
		/// </summary>
		public Boolean USFlag
		{
			get
			{
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'USFlag' Type: 'Boolean', Offset: '4'.
		/// </summary>
		public bool IsUSFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets DataRow field to null: 'USFlag' Type: 'Boolean', Offset: '4'.
		/// </summary>
		public void SetUSFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the field name: 'USFlag'
		/// </summary>
		public static string FieldNameUSFlag {get {return "USFlag";}}
		#endregion
		#region NotApplicflag:Boolean(5:10) .......................................

		/// <summary>
		/// Typed accessor for DataRow field: 'NotApplicflag', Type: 'Boolean', Offset: '5'.
		/// </summary>
		public Boolean NotApplicflag
		{
			get
			{
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'NotApplicflag' Type: 'Boolean', Offset: '5'.
		/// </summary>
		public bool IsNotApplicflagNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets DataRow field to null: 'NotApplicflag' Type: 'Boolean', Offset: '5'.
		/// </summary>
		public void SetNotApplicflagNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the field name: 'NotApplicflag'
		/// </summary>
		public static string FieldNameNotApplicflag {get {return "NotApplicflag";}}
		#endregion
		#region Relation 'UOMClasses - Athletes' ..................................

		/// <summary>
		/// Navigates to the 'AthletesRow' objects related to this 'UOMClassesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthletesRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthletesRow[] GetAthletesRows()
		{
			// The relation string must stay identical to the one in AthletesRow.GetUOMClassesRow,
			// so both directions resolve the same link.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("UOMClasses - Athletes");
			// A class used by no athletes gives an empty array, not null.
			int rowCount = rows.Length;
			// A fresh array is built per call, but its elements wrap the live athlete rows.
			AthletesRow[] objs = new AthletesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthletesRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'UOMClasses - Athletes'
		/// </summary>
		public static string RelationNameUOMClasses___Athletes {get {return "UOMClasses - Athletes";}}
		#endregion
	}
}
