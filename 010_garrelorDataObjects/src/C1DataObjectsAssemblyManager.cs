/// <summary>
/// Declares only an empty public parameterless constructor and holds no state.
/// </summary>
public class C1DataObjectsAssemblyManager
{ 
	public C1DataObjectsAssemblyManager()
	{}
}
