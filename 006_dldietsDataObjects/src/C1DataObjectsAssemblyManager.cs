/*
 * Declares an empty public class; the file also imports C1.Data.
 */
using C1.Data;

public class C1DataObjectsAssemblyManager
{
}
