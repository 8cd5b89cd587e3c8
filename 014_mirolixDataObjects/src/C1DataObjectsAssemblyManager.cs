/*
 * Declares an empty public class whose only member is a parameterless constructor.
 */
#pragma warning disable 1591

public class C1DataObjectsAssemblyManager {
    public C1DataObjectsAssemblyManager() {
    }
}
#pragma warning restore 1591
