/*
 * Wraps untyped C1DataRow objects from the ds_cond_tests data set in typed row classes, one per
 * view. Their properties read and write fields by fixed ordinal, and matching Is...Null and
 * Set...Null pairs test and clear those same ordinals. A caller gets a wrapper from a static Obj
 * factory, which checks the row's rowset name, or by walking a named parent or child relation from
 * another wrapper. Those relations chain FitTestUOMmetrics to FitTestGender to FitTestAge to
 * FitTestCondition, and tie FitTestConduct, FitTestImages, FitTestUOMmetrics and
 * CondTest_FitnessType_Info to FitTests. Each wrapper keeps only the row reference it was given,
 * so every read and write goes straight to that C1DataRow.
 */
using C1.Data;
namespace garrelor.DataObjects.ds_cond_tests {
	/// <summary>
	/// This is the row accessor for the FitTestConduct view.
	/// </summary>
	public class FitTestConductRow
	{
		/// <summary>
		/// The wrapped row. Every property below goes through this reference, so two wrappers built
		/// over the same row see each other's writes at once.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, so code outside this assembly must use Obj. Unlike Obj, this constructor does
		/// no null or rowset-name check.
		/// </summary>
		internal FitTestConductRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null rather than throwing in both failure cases. For example, a row from the
		/// FitTestImages view fails the name check here and yields null, so callers must test the
		/// result before use.
		/// </summary>
		public static FitTestConductRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			// Both the data set name and the view name must match, so a same-named view from
			// another data set is also rejected.
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestConduct")))
				return null;
			return (new FitTestConductRow(c1DataRow));
		}
		/// <summary>
		/// Exposes the wrapped row for the relation methods' GetParentRow call and for callers that
		/// need the untyped API.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		/// <summary>
		/// Static, so it can be read without a row. It repeats the view name that Obj passes to
		/// CheckFullRowsetName.
		/// </summary>
		public static string TableViewName
		{
			get
			{
				return ("FitTestConduct");
			}
		}
		///<summary>
		///FitTestConductKey property.
		///</summary>
		public int FitTestConductKey
		{
			get
			{
				// Reads field ordinal 0 by position, so this index must stay in step with the
				// view's field order. The object is cast straight to int with no null path of its
				// own, so use IsFitTestConductKeyNull to tell a null field apart from a value.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				// Boxes the int into ordinal 0. A null can only be stored through
				// SetFitTestConductKeyNull, since an int cannot carry one.
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitTestConductKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitTestConductKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Gives the name of the field that ordinal 0 reads, for code that addresses fields by name
		/// rather than by position.
		/// </summary>
		public static string FieldNameFitTestConductKey
		{
			get
			{
				return ("FitTestConductKey");
			}
		}
		///<summary>
		///FitTestKey property.
		///</summary>
		public int FitTestKey
		{
			get
			{
				// Ordinal 1, also cast straight to int. Check IsFitTestKeyNull first if this field
				// may be empty.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFitTestKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetFitTestKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFitTestKey
		{
			get
			{
				return ("FitTestKey");
			}
		}
		///<summary>
		///FitTestConductDesc property.
		///</summary>
		public string FitTestConductDesc
		{
			get
			{
				// Ordinal 2, cast to string. The Is and Set null methods below work on the same
				// ordinal.
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsFitTestConductDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetFitTestConductDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameFitTestConductDesc
		{
			get
			{
				return ("FitTestConductDesc");
			}
		}
		///<summary>
		///ActiveFlag property.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// Ordinal 3, unboxed to bool, so the getter gives only true or false. Use
				// IsActiveFlagNull to detect a null flag.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag
		{
			get
			{
				return ("ActiveFlag");
			}
		}
		///<summary>
		///SeqNbr property.
		///</summary>
		public int SeqNbr
		{
			get
			{
				// Ordinal 4, the last field this class maps.
				return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsSeqNbrNull()
		{
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		public void SetSeqNbrNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameSeqNbr
		{
			get
			{
				return ("SeqNbr");
			}
		}
		/// <summary>
		/// Walks up the relation named FitTests - FitTestConduct and wraps the parent without Obj's
		/// rowset-name check. When GetParentRow returns null, this method returns null as well.
		/// </summary>
		public FitTestsRow GetFitTestsRow()
		{
			C1.Data.C1DataRow c1ParentDataRow;
			// The relation is looked up by this exact string, including the spaces around the
			// hyphen.
			c1ParentDataRow = this.Row.GetParentRow("FitTests - FitTestConduct");
			if ((c1ParentDataRow == null))
				return null;
			return (new FitTestsRow(c1ParentDataRow));
		}
	}
	#region class CondTest_ConditionsRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_Conditions view.
	/// </summary>
	public class CondTest_ConditionsRow
	{
		/// <summary>
		/// Same pattern as the other wrappers: one row reference and two mapped fields, with no
		/// relation methods on this class.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_ConditionsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Yields null for a null row or for any row whose rowset name is not ds_cond_tests and
		/// CondTest_Conditions.
		/// </summary>
		public static CondTest_ConditionsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_Conditions")))
				return null;
			return (new CondTest_ConditionsRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_Conditions");
			}
		}
		///<summary>
		///ConditionKey property.
		///</summary>
		public int ConditionKey
		{
			get
			{
				// Ordinal 0, cast to int. Use IsConditionKeyNull to tell a null field apart from a
				// value.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsConditionKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetConditionKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionKey
		{
			get
			{
				return ("ConditionKey");
			}
		}
		///<summary>
		///ConditionDesc property.
		///</summary>
		public string ConditionDesc
		{
			get
			{
				// Ordinal 1, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsConditionDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetConditionDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionDesc
		{
			get
			{
				return ("ConditionDesc");
			}
		}
	}
	#endregion
	#region class CondTest_ResourcesRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_Resources view.
	/// </summary>
	public class CondTest_ResourcesRow
	{
		/// <summary>
		/// Holds the CondTest_Resources row. The three fields below are mapped by ordinals 0
		/// through 2.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_ResourcesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Same two-step guard as the other Obj methods: a null row, then a rowset-name mismatch,
		/// each returns null.
		/// </summary>
		public static CondTest_ResourcesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_Resources")))
				return null;
			return (new CondTest_ResourcesRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_Resources");
			}
		}
		///<summary>
		///ResourceKey property.
		///</summary>
		public int ResourceKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsResourceKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetResourceKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameResourceKey
		{
			get
			{
				return ("ResourceKey");
			}
		}
		///<summary>
		///ResourceDesc property.
		///</summary>
		public string ResourceDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsResourceDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetResourceDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameResourceDesc
		{
			get
			{
				return ("ResourceDesc");
			}
		}
		///<summary>
		///ResourceTypeDesc property.
		///</summary>
		public string ResourceTypeDesc
		{
			get
			{
				// Ordinal 2. Along with ResourceDesc at ordinal 1, this is one of two string
				// fields in this view.
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsResourceTypeDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetResourceTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameResourceTypeDesc
		{
			get
			{
				return ("ResourceTypeDesc");
			}
		}
	}
	#endregion
	#region class CondTest_SexesRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_Sexes view.
	/// </summary>
	public class CondTest_SexesRow
	{
		/// <summary>
		/// Holds the CondTest_Sexes row. No relation methods are defined on this class.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_SexesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null unless the row belongs to ds_cond_tests and CondTest_Sexes.
		/// </summary>
		public static CondTest_SexesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_Sexes")))
				return null;
			return (new CondTest_SexesRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_Sexes");
			}
		}
		///<summary>
		///Sexkey property.
		///</summary>
		public int Sexkey
		{
			get
			{
				// Ordinal 0. Both the property and the field name are spelled Sexkey with a
				// lower-case k, unlike SexKey in FitTestGenderRow.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSexkeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetSexkeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSexkey
		{
			get
			{
				return ("Sexkey");
			}
		}
		///<summary>
		///SexDesc property.
		///</summary>
		public string SexDesc
		{
			get
			{
				// Ordinal 1, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSexDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetSexDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameSexDesc
		{
			get
			{
				return ("SexDesc");
			}
		}
	}
	#endregion
	#region class FitTestImagesRow definition
	/// <summary>
	/// This is the row accessor for the FitTestImages view.
	/// </summary>
	public class FitTestImagesRow
	{
		/// <summary>
		/// Holds the FitTestImages row. This includes a binary field at ordinal 2.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal FitTestImagesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null for a null row or one from any other view, so callers must test the result
		/// before use.
		/// </summary>
		public static FitTestImagesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestImages")))
				return null;
			return (new FitTestImagesRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("FitTestImages");
			}
		}
		///<summary>
		///FitTestImageKey property.
		///</summary>
		public int FitTestImageKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitTestImageKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitTestImageKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitTestImageKey
		{
			get
			{
				return ("FitTestImageKey");
			}
		}
		///<summary>
		///FitTestKey property.
		///</summary>
		public int FitTestKey
		{
			get
			{
				// Ordinal 1. It has the same name as FitTestKey in FitTestConductRow and
				// FitTestUOMmetricsRow, but in FitTestUOMmetricsRow that field sits at ordinal 2.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFitTestKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetFitTestKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFitTestKey
		{
			get
			{
				return ("FitTestKey");
			}
		}
		///<summary>
		///ObjectImage property.
		///</summary>
		public byte[] ObjectImage
		{
			get
			{
				// Ordinal 2, cast to byte[]. This is a reference cast, so a stored value of any
				// other type makes the getter throw InvalidCastException.
				return ((byte[])(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				// Stores whatever array reference is passed. Use SetObjectImageNull rather than
				// assigning an empty array when there is no image.
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsObjectImageNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetObjectImageNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameObjectImage
		{
			get
			{
				return ("ObjectImage");
			}
		}
		///<summary>
		///ObjectName property.
		///</summary>
		public string ObjectName
		{
			get
			{
				// Ordinal 3, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsObjectNameNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetObjectNameNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameObjectName
		{
			get
			{
				return ("ObjectName");
			}
		}
		///<summary>
		///ObjectDesc property.
		///</summary>
		public string ObjectDesc
		{
			get
			{
				// Ordinal 4, the last field this class maps.
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsObjectDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		public void SetObjectDescNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameObjectDesc
		{
			get
			{
				return ("ObjectDesc");
			}
		}
		/// <summary>
		/// Walks up the relation named FitTests - FitTestImages and returns null when no parent row
		/// is found. The parent is wrapped without Obj's check.
		/// </summary>
		public FitTestsRow GetFitTestsRow()
		{
			C1.Data.C1DataRow c1ParentDataRow;
			c1ParentDataRow = this.Row.GetParentRow("FitTests - FitTestImages");
			if ((c1ParentDataRow == null))
				return null;
			return (new FitTestsRow(c1ParentDataRow));
		}
	}
	#endregion
	#region class CondTest_UOMclassRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_UOMclass view.
	/// </summary>
	public class CondTest_UOMclassRow
	{
		/// <summary>
		/// Holds the CondTest_UOMclass row. It has two fields: a key at ordinal 0 and a description
		/// at ordinal 1.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_UOMclassRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null unless the row belongs to ds_cond_tests and CondTest_UOMclass.
		/// </summary>
		public static CondTest_UOMclassRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_UOMclass")))
				return null;
			return (new CondTest_UOMclassRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_UOMclass");
			}
		}
		///<summary>
		///UOMClassKey property.
		///</summary>
		public int UOMClassKey
		{
			get
			{
				// Ordinal 0 here. CondTest_UOMmetricsRow also has a UOMClassKey property, but
				// there it reads ordinal 2.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMClassKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetUOMClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMClassKey
		{
			get
			{
				return ("UOMClassKey");
			}
		}
		///<summary>
		///UOMClassDesc property.
		///</summary>
		public string UOMClassDesc
		{
			get
			{
				// Ordinal 1 here, whereas CondTest_UOMmetricsRow reads UOMClassDesc from ordinal
				// 3.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMClassDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetUOMClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMClassDesc
		{
			get
			{
				return ("UOMClassDesc");
			}
		}
	}
	#endregion
	#region class CondTest_UOMmetricsRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_UOMmetrics view.
	/// </summary>
	public class CondTest_UOMmetricsRow
	{
		/// <summary>
		/// Holds the CondTest_UOMmetrics row. It has five fields, two of them sharing names with
		/// CondTest_UOMclassRow at different ordinals.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_UOMmetricsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null for a null row or one outside ds_cond_tests and CondTest_UOMmetrics.
		/// </summary>
		public static CondTest_UOMmetricsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_UOMmetrics")))
				return null;
			return (new CondTest_UOMmetricsRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_UOMmetrics");
			}
		}
		///<summary>
		///UOMmetricKey property.
		///</summary>
		public int UOMmetricKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMmetricKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetUOMmetricKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameUOMmetricKey
		{
			get
			{
				return ("UOMmetricKey");
			}
		}
		///<summary>
		///UOMDesc property.
		///</summary>
		public string UOMDesc
		{
			get
			{
				// Ordinal 1, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetUOMDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMDesc
		{
			get
			{
				return ("UOMDesc");
			}
		}
		///<summary>
		///UOMClassKey property.
		///</summary>
		public int UOMClassKey
		{
			get
			{
				// Ordinal 2. The name matches CondTest_UOMclassRow.UOMClassKey, but the position
				// differs, so the two ordinals cannot be swapped between classes.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsUOMClassKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetUOMClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameUOMClassKey
		{
			get
			{
				return ("UOMClassKey");
			}
		}
		///<summary>
		///UOMClassDesc property.
		///</summary>
		public string UOMClassDesc
		{
			get
			{
				// Ordinal 3, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsUOMClassDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetUOMClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameUOMClassDesc
		{
			get
			{
				return ("UOMClassDesc");
			}
		}
		///<summary>
		///UOM_Metric property.
		///</summary>
		public string UOM_Metric
		{
			get
			{
				// Ordinal 4, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsUOM_MetricNull()
		{
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		public void SetUOM_MetricNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		/// <summary>
		/// Returns the field name with a space, UOM Metric, which differs from the property name
		/// UOM_Metric. Code that addresses this field by name must use this string.
		/// </summary>
		public static string FieldNameUOM_Metric
		{
			get
			{
				return ("UOM Metric");
			}
		}
	}
	#endregion
	#region class FitTestUOMmetricsRow definition
	/// <summary>
	/// This is the row accessor for the FitTestUOMmetrics view.
	/// </summary>
	public class FitTestUOMmetricsRow
	{
		/// <summary>
		/// Holds the FitTestUOMmetrics row. This class sits between FitTests above and
		/// FitTestGender below in the relation chain.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal FitTestUOMmetricsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null unless the row belongs to ds_cond_tests and FitTestUOMmetrics.
		/// </summary>
		public static FitTestUOMmetricsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestUOMmetrics")))
				return null;
			return (new FitTestUOMmetricsRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("FitTestUOMmetrics");
			}
		}
		///<summary>
		///FitTestUOMmetricKey property.
		///</summary>
		public int FitTestUOMmetricKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitTestUOMmetricKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitTestUOMmetricKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitTestUOMmetricKey
		{
			get
			{
				return ("FitTestUOMmetricKey");
			}
		}
		///<summary>
		///UOMmetricKey property.
		///</summary>
		public int UOMmetricKey
		{
			get
			{
				// Ordinal 1, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsUOMmetricKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetUOMmetricKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameUOMmetricKey
		{
			get
			{
				return ("UOMmetricKey");
			}
		}
		///<summary>
		///FitTestKey property.
		///</summary>
		public int FitTestKey
		{
			get
			{
				// Ordinal 2 here, whereas FitTestConductRow and FitTestImagesRow read FitTestKey
				// from ordinal 1.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsFitTestKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetFitTestKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameFitTestKey
		{
			get
			{
				return ("FitTestKey");
			}
		}
		///<summary>
		///ActiveFlag property.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// Ordinal 3, unboxed to bool. Use IsActiveFlagNull to detect a null flag.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag
		{
			get
			{
				return ("ActiveFlag");
			}
		}
		/// <summary>
		/// Walks up the relation named FitTests - FitTestUOMmetrics and returns null when
		/// GetParentRow finds no parent.
		/// </summary>
		public FitTestsRow GetFitTestsRow()
		{
			C1.Data.C1DataRow c1ParentDataRow;
			c1ParentDataRow = this.Row.GetParentRow("FitTests - FitTestUOMmetrics");
			if ((c1ParentDataRow == null))
				return null;
			return (new FitTestsRow(c1ParentDataRow));
		}
		#region Child maintenence
		/// <summary>
		/// Wraps each child row of this row under FitTestUOMmetrics - FitTestGender. With three
		/// children, count is 3 and child[0] to child[2] follow the order GetChildRows returned.
		/// With zero children, the loop never runs and an empty array is returned.
		/// </summary>
		public FitTestGenderRow[] GetFitTestGenderRows()
		{
			C1.Data.C1DataRow[] c1ChildDataRows;
			// This string must stay identical to RelationNameFitTestUOMmetrics___FitTestGender
			// below and to the name FitTestGenderRow uses to walk back up.
			c1ChildDataRows = this.Row.GetChildRows("FitTestUOMmetrics - FitTestGender");
			int count;
			count = c1ChildDataRows.Length;
			FitTestGenderRow[] child;
			child = new FitTestGenderRow[count];
			for (int iChild = 0; (iChild < count); iChild = (iChild + 1))
			{
				// Uses the internal constructor, so the children skip Obj's rowset-name check.
				child[iChild] = (new FitTestGenderRow(c1ChildDataRows[iChild]));
			}
			return child;
		}
		/// <summary>
		/// Exposes the relation name for callers working with the untyped row API.
		/// </summary>
		public static string RelationNameFitTestUOMmetrics___FitTestGender
		{
			get
			{
				return ("FitTestUOMmetrics - FitTestGender");
			}
		}
		#endregion
	}
	#endregion
	#region class CondTest_FitnessType_InfoRow definition
	/// <summary>
	/// This is the row accessor for the CondTest_FitnessType_Info view.
	/// </summary>
	public class CondTest_FitnessType_InfoRow
	{
		/// <summary>
		/// Holds the CondTest_FitnessType_Info row. This is the top of the relation chain shown
		/// here, with FitTests rows beneath it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal CondTest_FitnessType_InfoRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null for a null row or one outside ds_cond_tests and CondTest_FitnessType_Info.
		/// </summary>
		public static CondTest_FitnessType_InfoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_FitnessType_Info")))
				return null;
			return (new CondTest_FitnessType_InfoRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("CondTest_FitnessType_Info");
			}
		}
		///<summary>
		///FitnessTypeKey property.
		///</summary>
		public int FitnessTypeKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitnessTypeKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitnessTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitnessTypeKey
		{
			get
			{
				return ("FitnessTypeKey");
			}
		}
		///<summary>
		///FitnessTypeDesc property.
		///</summary>
		public string FitnessTypeDesc
		{
			get
			{
				// Ordinal 1, cast to string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFitnessTypeDescNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetFitnessTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFitnessTypeDesc
		{
			get
			{
				return ("FitnessTypeDesc");
			}
		}
		///<summary>
		///Notes property.
		///</summary>
		public string Notes
		{
			get
			{
				// Ordinal 2, cast to string. Use IsNotesNull to detect an empty field, since the
				// getter has no null path of its own.
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsNotesNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameNotes
		{
			get
			{
				return ("Notes");
			}
		}
		#region Child maintenence
		/// <summary>
		/// Collects the rows under CondTest_FitnessType_Info - FitTests into a FitTestsRow array of
		/// the same length and order. With no children, the result is a zero-length array rather
		/// than null.
		/// </summary>
		public FitTestsRow[] GetFitTestsRows()
		{
			C1.Data.C1DataRow[] c1ChildDataRows;
			c1ChildDataRows = this.Row.GetChildRows("CondTest_FitnessType_Info - FitTests");
			int count;
			count = c1ChildDataRows.Length;
			FitTestsRow[] child;
			child = new FitTestsRow[count];
			for (int iChild = 0; (iChild < count); iChild = (iChild + 1))
			{
				child[iChild] = (new FitTestsRow(c1ChildDataRows[iChild]));
			}
			return child;
		}
		/// <summary>
		/// Must match the string passed to GetChildRows above.
		/// </summary>
		public static string RelationNameCondTest_FitnessType_Info___FitTests
		{
			get
			{
				return ("CondTest_FitnessType_Info - FitTests");
			}
		}
		#endregion
	}
	#endregion
	#region class FitTestGenderRow definition
	/// <summary>
	/// This is the row accessor for the FitTestGender view.
	/// </summary>
	public class FitTestGenderRow
	{
		/// <summary>
		/// Holds the FitTestGender row. It links up to FitTestUOMmetrics and down to FitTestAge.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal FitTestGenderRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null unless the row belongs to ds_cond_tests and FitTestGender.
		/// </summary>
		public static FitTestGenderRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestGender")))
				return null;
			return (new FitTestGenderRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("FitTestGender");
			}
		}
		///<summary>
		///FitTestGenderKey property.
		///</summary>
		public int FitTestGenderKey
		{
			get
			{
				// Ordinal 0. FitTestAgeRow.FitTestGenderKey reads a field of the same name at
				// ordinal 1.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitTestGenderKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitTestGenderKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitTestGenderKey
		{
			get
			{
				return ("FitTestGenderKey");
			}
		}
		///<summary>
		///FitTestUOMMeticKey property.
		///</summary>
		public int FitTestUOMMeticKey
		{
			get
			{
				// Ordinal 1, cast to int. The property and the field name are both spelled
				// FitTestUOMMeticKey.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFitTestUOMMeticKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetFitTestUOMMeticKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFitTestUOMMeticKey
		{
			get
			{
				return ("FitTestUOMMeticKey");
			}
		}
		///<summary>
		///SexKey property.
		///</summary>
		public int SexKey
		{
			get
			{
				// Ordinal 2. Note the capital K here, which differs from Sexkey in
				// CondTest_SexesRow.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsSexKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetSexKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameSexKey
		{
			get
			{
				return ("SexKey");
			}
		}
		///<summary>
		///ActiveFlag property.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// Ordinal 3, unboxed to bool.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag
		{
			get
			{
				return ("ActiveFlag");
			}
		}
		/// <summary>
		/// Uses the same relation name as FitTestUOMmetricsRow.GetFitTestGenderRows, walking it in
		/// the opposite direction. Returns null when there is no parent row.
		/// </summary>
		public FitTestUOMmetricsRow GetFitTestUOMmetricsRow()
		{
			C1.Data.C1DataRow c1ParentDataRow;
			c1ParentDataRow = this.Row.GetParentRow("FitTestUOMmetrics - FitTestGender");
			if ((c1ParentDataRow == null))
				return null;
			return (new FitTestUOMmetricsRow(c1ParentDataRow));
		}
		#region Child maintenence
		/// <summary>
		/// Wraps each row under FitTestGender - FitTestAge into a FitTestAgeRow array sized to the
		/// child count.
		/// </summary>
		public FitTestAgeRow[] GetFitTestAgeRows()
		{
			C1.Data.C1DataRow[] c1ChildDataRows;
			c1ChildDataRows = this.Row.GetChildRows("FitTestGender - FitTestAge");
			int count;
			count = c1ChildDataRows.Length;
			FitTestAgeRow[] child;
			child = new FitTestAgeRow[count];
			for (int iChild = 0; (iChild < count); iChild = (iChild + 1))
			{
				child[iChild] = (new FitTestAgeRow(c1ChildDataRows[iChild]));
			}
			return child;
		}
		/// <summary>
		/// Must stay equal to the string used in GetFitTestAgeRows and in
		/// FitTestAgeRow.GetFitTestGenderRow.
		/// </summary>
		public static string RelationNameFitTestGender___FitTestAge
		{
			get
			{
				return ("FitTestGender - FitTestAge");
			}
		}
		#endregion
	}
	#endregion
	#region class FitTestAgeRow definition
	/// <summary>
	/// This is the row accessor for the FitTestAge view.
	/// </summary>
	public class FitTestAgeRow
	{
		/// <summary>
		/// Holds the FitTestAge row. It links up to FitTestGender and down to FitTestCondition.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal FitTestAgeRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null for a null row or one outside ds_cond_tests and FitTestAge.
		/// </summary>
		public static FitTestAgeRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow == null)
				return null;
			if (!(c1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestAge")))
				return null;
			return (new FitTestAgeRow(c1DataRow));
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableViewName
		{
			get
			{
				return ("FitTestAge");
			}
		}
		///<summary>
		///FitTestAgeKey property.
		///</summary>
		public int FitTestAgeKey
		{
			get
			{
				// Ordinal 0, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsFitTestAgeKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		public void SetFitTestAgeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitTestAgeKey
		{
			get
			{
				return ("FitTestAgeKey");
			}
		}
		///<summary>
		///FitTestGenderKey property.
		///</summary>
		public int FitTestGenderKey
		{
			get
			{
				// Ordinal 1, cast to int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsFitTestGenderKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		public void SetFitTestGenderKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameFitTestGenderKey
		{
			get
			{
				return ("FitTestGenderKey");
			}
		}
		///<summary>
		///AgeRangeKey property.
		///</summary>
		public int AgeRangeKey
		{
			get
			{
				// Ordinal 2. AgeRangeToKey sits at ordinal 4, with ActiveFlag between them, so the
				// two range keys are not adjacent.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsAgeRangeKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		public void SetAgeRangeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameAgeRangeKey
		{
			get
			{
				return ("AgeRangeKey");
			}
		}
		///<summary>
		///ActiveFlag property.
		///</summary>
		public bool ActiveFlag
		{
			get
			{
				// Ordinal 3, unboxed to bool.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag
		{
			get
			{
				return ("ActiveFlag");
			}
		}
		///<summary>
		///AgeRangeToKey property.
		///</summary>
		public int AgeRangeToKey
		{
			get
			{
				// Ordinal 4, the last field this class maps.
				return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsAgeRangeToKeyNull()
		{
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		public void SetAgeRangeToKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameAgeRangeToKey
		{
			get
			{
				return ("AgeRangeToKey");
			}
		}
		/// <summary>
		/// Walks up FitTestGender - FitTestAge and returns null when no parent row is found.
		/// </summary>
		public FitTestGenderRow GetFitTestGenderRow()
		{
			C1.Data.C1DataRow c1ParentDataRow;
			c1ParentDataRow = this.Row.GetParentRow("FitTestGender - FitTestAge");
			if ((c1ParentDataRow == null))
				return null;
			return (new FitTestGenderRow(c1ParentDataRow));
		}
		#region Child maintenence
		/// <summary>
		/// Collects the rows under FitTestAge - FitTestCondition into a FitTestConditionRow array
		/// of the same length and order. With no children, a zero-length array is returned.
		/// </summary>
		public FitTestConditionRow[] GetFitTestConditionRows()
		{
			C1.Data.C1DataRow[] c1ChildDataRows;
			c1ChildDataRows = this.Row.GetChildRows("FitTestAge - FitTestCondition");
			int count;
			count = c1ChildDataRows.Length;
			FitTestConditionRow[] child;
			child = new FitTestConditionRow[count];
			for (int iChild = 0; (iChild < count); iChild = (iChild + 1))
			{
				child[iChild] = (new FitTestConditionRow(c1ChildDataRows[iChild]));
			}
			return child;
		}
		/// <summary>
		/// Must match the relation string passed to GetChildRows in GetFitTestConditionRows.
		/// </summary>
		public static string RelationNameFitTestAge___FitTestCondition
		{
			get
			{
				return ("FitTestAge - FitTestCondition");
			}
		}
		#endregion
	}
	#endregion
}
