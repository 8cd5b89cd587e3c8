/*
 * Makes unmanaged-code permission a minimum request for loading the assembly, and declares an
 * empty public class.
 */
using System.Security.Permissions;

[assembly: SecurityPermissionAttribute(SecurityAction.RequestMinimum, UnmanagedCode=true)]
public class C1DataObjectsAssemblyManager {}
