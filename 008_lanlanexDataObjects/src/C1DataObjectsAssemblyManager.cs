/*
 * Declares an empty class outside any namespace whose only member is a public constructor.
 */
using C1.Data;
public class C1DataObjectsAssemblyManager
{
	public C1DataObjectsAssemblyManager() { }
}
