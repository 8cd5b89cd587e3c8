using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_read_drug {

	/// <summary>
	/// Wraps one row of the Research_data_drugs view with typed access by column ordinal, so each
	/// property's index must match its position in that view's column order.
	/// </summary>
	public class Research_data_drugsRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Internal so that code outside the assembly goes through Obj, which checks the rowset
		/// name first; the relation accessors also use it directly.
		/// </summary>
		internal Research_data_drugsRow(C1DataRow row) {
			_c1DataRow=row;
		}

		/// <summary>
		/// Returns null, not an exception, when the row is null or belongs to another rowset, so
		/// callers must check the result before using it.
		/// </summary>
		public static Research_data_drugsRow Obj( C1DataRow row ) {
			return row!=null && row.CheckFullRowsetName( "ds_research_read_drug", "Research_data_drugs" ) ? new Research_data_drugsRow(row) : null;
		}

		public C1DataRow Row {
			get { return _c1DataRow; }
		}

		public static string TableViewName {
			get { return "Research_data_drugs"; }
		}

		// Column AthleteKey
		public Int32 AthleteKey {
			// GetFieldValueNotNull is used because a null field cannot be cast to Int32; call
			// IsAthleteKeyNull first whenever the column may be empty.
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		// Is AthleteKey null?
		public bool IsAthleteKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}

		// Set AthleteKey null
		public void SetAthleteKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		// Static property providing access to AthleteKey's name
		public static string FieldNameAthleteKey {
			get { return "AthleteKey"; }
		}


		// Column SupplementEventKey
		public Int32 SupplementEventKey {
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		// Is SupplementEventKey null?
		public bool IsSupplementEventKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}

		// Set SupplementEventKey null
		public void SetSupplementEventKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		// Static property providing access to SupplementEventKey's name
		public static string FieldNameSupplementEventKey {
			get { return "SupplementEventKey"; }
		}


		// Column SupplementKey
		public Int32 SupplementKey {
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		// Is SupplementKey null?
		public bool IsSupplementKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}

		// Set SupplementKey null
		public void SetSupplementKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		// Static property providing access to SupplementKey's name
		public static string FieldNameSupplementKey {
			get { return "SupplementKey"; }
		}


		// Column AthleteName
		public String AthleteName {
			// A null name comes back through GetFieldValueNotNull rather than as a C# null, so
			// test IsAthleteNameNull instead of comparing with null.
			get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		// Is AthleteName null?
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}

		// Set AthleteName null
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		// Static property providing access to AthleteName's name
		public static string FieldNameAthleteName {
			get { return "AthleteName"; }
		}


		// Column Intake Date From
		public DateTime Intake_Date_From {
			// DateTime is a value type, so the cast cannot hold a null; check
			// IsIntake_Date_FromNull before reading when the date may be missing.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		// Is Intake Date From null?
		public bool IsIntake_Date_FromNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}

		// Set Intake Date From null
		public void SetIntake_Date_FromNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		// Static property providing access to Intake Date From's name
		public static string FieldNameIntake_Date_From {
			// The column name contains spaces while the property uses underscores, so use this
			// string, not the property name, when addressing the column by name.
			get { return "Intake Date From"; }
		}


		// Column Intake Date To
		public DateTime Intake_Date_To {
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		// Is Intake Date To null?
		public bool IsIntake_Date_ToNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}

		// Set Intake Date To null
		public void SetIntake_Date_ToNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		// Static property providing access to Intake Date To's name
		public static string FieldNameIntake_Date_To {
			get { return "Intake Date To"; }
		}


		// Column SupplementPlanName
		public String SupplementPlanName {
			get { return (String)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		// Is SupplementPlanName null?
		public bool IsSupplementPlanNameNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}

		// Set SupplementPlanName null
		public void SetSupplementPlanNameNull() {
			_c1DataRow.SetFieldValueNull(6);
		}

		// Static property providing access to SupplementPlanName's name
		public static string FieldNameSupplementPlanName {
			get { return "SupplementPlanName"; }
		}


		// Column DrugName
		public String DrugName {
			get { return (String)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		// Is DrugName null?
		public bool IsDrugNameNull() {
			return _c1DataRow.IsFieldValueNull(7);
		}

		// Set DrugName null
		public void SetDrugNameNull() {
			_c1DataRow.SetFieldValueNull(7);
		}

		// Static property providing access to DrugName's name
		public static string FieldNameDrugName {
			get { return "DrugName"; }
		}


		// Column Sum_ServingAmount
		public Double Sum_ServingAmount {
			// The cast requires the stored value to be exactly a boxed Double; a field holding
			// another numeric type would throw InvalidCastException.
			get { return (Double)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

		// Is Sum_ServingAmount null?
		public bool IsSum_ServingAmountNull() {
			return _c1DataRow.IsFieldValueNull(8);
		}

		// Set Sum_ServingAmount null
		public void SetSum_ServingAmountNull() {
			_c1DataRow.SetFieldValueNull(8);
		}

		// Static property providing access to Sum_ServingAmount's name
		public static string FieldNameSum_ServingAmount {
			get { return "Sum_ServingAmount"; }
		}


		// Column UOMDesc
		public String UOMDesc {
			get { return (String)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}

		// Is UOMDesc null?
		public bool IsUOMDescNull() {
			return _c1DataRow.IsFieldValueNull(9);
		}

		// Set UOMDesc null
		public void SetUOMDescNull() {
			_c1DataRow.SetFieldValueNull(9);
		}

		// Static property providing access to UOMDesc's name
		public static string FieldNameUOMDesc {
			get { return "UOMDesc"; }
		}

		/// <summary>
		/// The relation name must match the data set's relation text exactly, including the spaces
		/// around the hyphen; a row with no parent gives null.
		/// </summary>
		public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1DataRow row1=_c1DataRow.GetParentRow("Research_Ath_info - Research_data_drugs");
			return row1==null ? null : new Research_Ath_infoRow(row1);
		}

	}

	/// <summary>
	/// Wraps one row of the Research_data_Readings view; the ordinals below follow that view's
	/// column order, which differs from the drugs view after column 2.
	/// </summary>
	public class Research_data_ReadingsRow {
		private C1DataRow _c1DataRow;

		internal Research_data_ReadingsRow(C1DataRow row) {
			_c1DataRow=row;
		}

		/// <summary>
		/// Same contract as the drugs wrapper: null in, or a row from any other rowset, gives null.
		/// </summary>
		public static Research_data_ReadingsRow Obj( C1DataRow row ) {
			return row!=null && row.CheckFullRowsetName( "ds_research_read_drug", "Research_data_Readings" ) ? new Research_data_ReadingsRow(row) : null;
		}

		public C1DataRow Row {
			get { return _c1DataRow; }
		}

		public static string TableViewName {
			get { return "Research_data_Readings"; }
		}

		// Column AthleteKey
		public Int32 AthleteKey {
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		// Is AthleteKey null?
		public bool IsAthleteKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}

		// Set AthleteKey null
		public void SetAthleteKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		// Static property providing access to AthleteKey's name
		public static string FieldNameAthleteKey {
			get { return "AthleteKey"; }
		}


		// Column ReadingEventKey
		public Int32 ReadingEventKey {
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		// Is ReadingEventKey null?
		public bool IsReadingEventKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}

		// Set ReadingEventKey null
		public void SetReadingEventKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		// Static property providing access to ReadingEventKey's name
		public static string FieldNameReadingEventKey {
			get { return "ReadingEventKey"; }
		}


		// Column ReadingEventTakenKey
		public Int32 ReadingEventTakenKey {
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		// Is ReadingEventTakenKey null?
		public bool IsReadingEventTakenKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}

		// Set ReadingEventTakenKey null
		public void SetReadingEventTakenKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		// Static property providing access to ReadingEventTakenKey's name
		public static string FieldNameReadingEventTakenKey {
			get { return "ReadingEventTakenKey"; }
		}


		// Column AthleteName
		public String AthleteName {
			get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		// Is AthleteName null?
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}

		// Set AthleteName null
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		// Static property providing access to AthleteName's name
		public static string FieldNameAthleteName {
			get { return "AthleteName"; }
		}


		// Column ReadingPlanName
		public String ReadingPlanName {
			get { return (String)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		// Is ReadingPlanName null?
		public bool IsReadingPlanNameNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}

		// Set ReadingPlanName null
		public void SetReadingPlanNameNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		// Static property providing access to ReadingPlanName's name
		public static string FieldNameReadingPlanName {
			get { return "ReadingPlanName"; }
		}


		// Column ReadingTimingDesc
		public String ReadingTimingDesc {
			get { return (String)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		// Is ReadingTimingDesc null?
		public bool IsReadingTimingDescNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}

		// Set ReadingTimingDesc null
		public void SetReadingTimingDescNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		// Static property providing access to ReadingTimingDesc's name
		public static string FieldNameReadingTimingDesc {
			get { return "ReadingTimingDesc"; }
		}


		// Column ReadingTypeDesc
		public String ReadingTypeDesc {
			get { return (String)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		// Is ReadingTypeDesc null?
		public bool IsReadingTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}

		// Set ReadingTypeDesc null
		public void SetReadingTypeDescNull() {
			_c1DataRow.SetFieldValueNull(6);
		}

		// Static property providing access to ReadingTypeDesc's name
		public static string FieldNameReadingTypeDesc {
			get { return "ReadingTypeDesc"; }
		}


		// Column Reading Date From
		public DateTime Reading_Date_From {
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		// Is Reading Date From null?
		public bool IsReading_Date_FromNull() {
			return _c1DataRow.IsFieldValueNull(7);
		}

		// Set Reading Date From null
		public void SetReading_Date_FromNull() {
			_c1DataRow.SetFieldValueNull(7);
		}

		// Static property providing access to Reading Date From's name
		public static string FieldNameReading_Date_From {
			// The name holds spaces and so differs from the property name; pass this string when a
			// column name is needed.
			get { return "Reading Date From"; }
		}


		// Column Reading Date To
		public DateTime Reading_Date_To {
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

		// Is Reading Date To null?
		public bool IsReading_Date_ToNull() {
			return _c1DataRow.IsFieldValueNull(8);
		}

		// Set Reading Date To null
		public void SetReading_Date_ToNull() {
			_c1DataRow.SetFieldValueNull(8);
		}

		// Static property providing access to Reading Date To's name
		public static string FieldNameReading_Date_To {
			get { return "Reading Date To"; }
		}


		// Column ReadingValue
		public Decimal ReadingValue {
			// ReadingValue is stored as Decimal, unlike Sum_ServingAmount in the drugs view, so
			// the field must hold a boxed Decimal for this cast to succeed.
			get { return (Decimal)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}

		// Is ReadingValue null?
		public bool IsReadingValueNull() {
			return _c1DataRow.IsFieldValueNull(9);
		}

		// Set ReadingValue null
		public void SetReadingValueNull() {
			_c1DataRow.SetFieldValueNull(9);
		}

		// Static property providing access to ReadingValue's name
		public static string FieldNameReadingValue {
			get { return "ReadingValue"; }
		}


		// Column ReadingTypeKey
		public Int32 ReadingTypeKey {
			// ReadingTypeKey sits at ordinal 10, after the value column, so adding a column before
			// it would shift this index as well.
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}

		// Is ReadingTypeKey null?
		public bool IsReadingTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(10);
		}

		// Set ReadingTypeKey null
		public void SetReadingTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(10);
		}

		// Static property providing access to ReadingTypeKey's name
		public static string FieldNameReadingTypeKey {
			get { return "ReadingTypeKey"; }
		}

		/// <summary>
		/// Uses the readings relation name; reusing the drugs relation string here would find no
		/// parent row.
		/// </summary>
		public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1DataRow row1=_c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
			return row1==null ? null : new Research_Ath_infoRow(row1);
		}

	}

}
