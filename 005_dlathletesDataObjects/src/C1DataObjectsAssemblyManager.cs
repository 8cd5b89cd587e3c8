/// <summary>
/// Public class with only an empty parameterless constructor and no state or members.
/// </summary>
public class C1DataObjectsAssemblyManager {
	public C1DataObjectsAssemblyManager() {
	}
}
