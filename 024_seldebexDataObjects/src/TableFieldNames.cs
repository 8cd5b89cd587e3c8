/*
 * Each class holds only a nested FieldName enum with no explicit values, so members count up from
 * zero in declaration order and each value is a column position. Inserting or reordering a member
 * shifts every later ordinal.
 */
namespace seldebex.DataObjects
{
	// Field ordinals of the rowsets whose root wrappers index by name; the order is that of the
	// same rowset's ds_drugs / ds_drug_setup wrapper.
	public class DisorderImagesTable
	{
		public enum FieldName { DisorderImageKey, DisorderKey, DisorderImage, ImageName }
	}
	public class DisordersTable
	{
		public enum FieldName { DisorderKey, DisorderName, Notes, Causes }
	}
	public class DrugBenefitsTable
	{
		public enum FieldName { DrugBenefitKey, DrugKey, ActiveFlag, DrugBenefitDesc }
	}
	public class DrugClassesTable
	{
		public enum FieldName { DrugClassKey, DrugClassName, ActiveFlag }
	}
	public class DrugDisordersTable
	{
		/// <summary>
		/// SeqNbr is sixth, so its value is 5.
		/// </summary>
		public enum FieldName { DrugDisorderKey, Drugkey, Disorderkey, ActiveFlag, Notes, SeqNbr }
	}
	public class DrugImagesTable
	{
		public enum FieldName { DrugImageKey, DrugKey, DrugImage, DrugImageName, DrugImageNotes }
	}
	public class DrugRisksTable
	{
		public enum FieldName { DrugRiskKey, DrugKey, DrugRiskDesc, ActiveFlag }
	}
	public class Drug_SeverityTable
	{
		public enum FieldName { SeverityKey, SeverityDesc }
	}
	public class Drug_SideEffectTypesTable
	{
		public enum FieldName { SideEffectTypeKey, SideEffectTypeDesc }
	}
	public class Drug_classesTable
	{
		/// <summary>
		/// DrugClassKey and DrugClassName have the same ordinals, 0 and 1, as in DrugClassesTable,
		/// but there is no ordinal 2 here.
		/// </summary>
		public enum FieldName { DrugClassKey, DrugClassName }
	}
	public class Drug_disordersTable
	{
		public enum FieldName { DisorderKey, DisorderName }
	}
}
