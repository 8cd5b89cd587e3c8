/*
 * Wraps one row of the WOPlanExercises rowset in a typed object. Each column is read and written
 * by its fixed position in the underlying C1DataRow, and each related table is reached through a
 * relation named by a string. A caller gets a wrapper from Obj, which checks the rowset name
 * first. It then reads or sets the properties, tests or writes database nulls through the IsXNull
 * and SetXNull pairs, and walks up to parent rows or down to arrays of child wrappers. The static
 * name properties return the same table, column and relation names as strings.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOPlanExercisesRow
	{
		/// <summary>
		/// The wrapped row. Every accessor reads and writes through it, and setters call
		/// SetFieldValue on this row rather than on a separate copy held by the wrapper.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Makes no rowset check, unlike Obj. The sibling wrappers in this namespace call it
		/// directly on rows they already got through a relation, for example
		/// WOplanSetsRow.GetWOPlanExercisesRow.
		/// </summary>
		internal WOPlanExercisesRow(C1.Data.C1DataRow value)
		{
			this._c1DataRow = value;
		}
		/// <summary>
		/// Returns null both for a null row and for a row whose full rowset name, checked with an
		/// empty first argument, is not WOPlanExercises, so callers must test the result before
		/// use.
		/// </summary>
		public static WOPlanExercisesRow Obj(C1.Data.C1DataRow value)
		{
			if ((value == null) || (!value.CheckFullRowsetName("", "WOPlanExercises")))
			{
				return null;
			}
			return new WOPlanExercisesRow(value);
		}
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}
		public static String TableName
		{
			get
			{
				return "WOPlanExercises";
			}
		}
		/// <summary>
		/// Column 0. Every accessor uses a fixed index, not the column name, so the indexes 0 to 4
		/// must match the rowset's column order. The getter unboxes straight to int, so the stored
		/// value must be a boxed int.
		/// </summary>
		public int WOPlanExerciseKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		/// <summary>
		/// The int property has no null value of its own, so a database null in column 0 is tested
		/// here and written with SetWOPlanExerciseKeyNull.
		/// </summary>
		public bool IsWOPlanExerciseKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOPlanExerciseKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static String FieldNameWOPlanExerciseKey
		{
			get
			{
				return "WOPlanExerciseKey";
			}
		}
		public int WOPlanTimingKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOPlanTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlanTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static String FieldNameWOPlanTimingKey
		{
			get
			{
				return "WOPlanTimingKey";
			}
		}
		public int SeqNo
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsSeqNoNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetSeqNoNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static String FieldNameSeqNo
		{
			get
			{
				return "SeqNo";
			}
		}
		/// <summary>
		/// Column 3 is the only column here that is not an int; its getter unboxes to bool.
		/// </summary>
		public bool ActiveFlag
		{
			get
			{
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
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
		public static String FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		public int EquipmentExerciseKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsEquipmentExerciseKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetEquipmentExerciseKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static String FieldNameEquipmentExerciseKey
		{
			get
			{
				return "EquipmentExerciseKey";
			}
		}
		/// <summary>
		/// Follows the EquipmentExcercises - WOPlanExercises relation up to the parent row and
		/// wraps it. It returns null when GetParentRow finds no parent, so no wrapper is ever built
		/// around a null row.
		/// </summary>
		public EquipmentExcercisesRow GetEquipmentExcercisesRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("EquipmentExcercises - WOPlanExercises");
			if (row0 == null)
			{
				return null;
			}
			return new EquipmentExcercisesRow(row0);
		}
		/// <summary>
		/// Wraps each child row in a new MaxloadExercisesRow, keeping the order that GetChildRows
		/// gives. With no child rows, the array has length 0 and the loop does not run. The
		/// relation string here must equal the one returned by
		/// RelationNameWOPlanExercises___MaxloadExercises.
		/// </summary>
		public MaxloadExercisesRow[] GetMaxloadExercisesRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlanExercises - MaxloadExercises");
			int len0 = (rows0.Length);
			MaxloadExercisesRow[] ret0 = new MaxloadExercisesRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new MaxloadExercisesRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlanExercises___MaxloadExercises
		{
			get
			{
				return "WOPlanExercises - MaxloadExercises";
			}
		}
		/// <summary>
		/// Same pattern as GetMaxloadExercisesRows, but over the WOplan_ExerInfo relation.
		/// </summary>
		public WOplan_ExerInfoRow[] GetWOplan_ExerInfoRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlanExercises - WOplan_ExerInfo");
			int len0 = (rows0.Length);
			WOplan_ExerInfoRow[] ret0 = new WOplan_ExerInfoRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOplan_ExerInfoRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlanExercises___WOplan_ExerInfo
		{
			get
			{
				return "WOPlanExercises - WOplan_ExerInfo";
			}
		}
		/// <summary>
		/// The string here is the same relation that WOplanSetsRow.GetWOPlanExercisesRow walks
		/// upward, so the two methods are the two ends of one link.
		/// </summary>
		public WOplanSetsRow[] GetWOplanSetsRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlanExercises - WOplanSets");
			int len0 = (rows0.Length);
			WOplanSetsRow[] ret0 = new WOplanSetsRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOplanSetsRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlanExercises___WOplanSets
		{
			get
			{
				return "WOPlanExercises - WOplanSets";
			}
		}
		/// <summary>
		/// The string here is the same relation that WOPlanWorkDistanceRow.GetWOPlanExercisesRow
		/// uses to reach this row from below.
		/// </summary>
		public WOPlanWorkDistanceRow[] GetWOPlanWorkDistanceRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlanExercises - WOPlanWorkDistance");
			int len0 = (rows0.Length);
			WOPlanWorkDistanceRow[] ret0 = new WOPlanWorkDistanceRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOPlanWorkDistanceRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlanExercises___WOPlanWorkDistance
		{
			get
			{
				return "WOPlanExercises - WOPlanWorkDistance";
			}
		}
		public WOpl_WorkDistanceRow[] GetWOpl_WorkDistanceRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlanExercises - WOpl_WorkDistance");
			int len0 = (rows0.Length);
			WOpl_WorkDistanceRow[] ret0 = new WOpl_WorkDistanceRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOpl_WorkDistanceRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlanExercises___WOpl_WorkDistance
		{
			get
			{
				return "WOPlanExercises - WOpl_WorkDistance";
			}
		}
		/// <summary>
		/// Reads the parent through WOplanTiming - WOPlanExercises, the relation that
		/// WOplanTimingRow.GetWOPlanExercisesRows walks downward. It returns null when there is no
		/// parent.
		/// </summary>
		public WOplanTimingRow GetWOplanTimingRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("WOplanTiming - WOPlanExercises");
			if (row0 == null)
			{
				return null;
			}
			return new WOplanTimingRow(row0);
		}
	}
}
