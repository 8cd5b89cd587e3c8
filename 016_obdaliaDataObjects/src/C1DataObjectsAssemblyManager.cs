/*
 * Declares a public class whose only member is an empty, stateless constructor.
 */
using System.Reflection.Emit;

public class C1DataObjectsAssemblyManager
{
	public C1DataObjectsAssemblyManager()
	{
	}
}
