// Stand-in for the C1 components' licence interfaces: marker interfaces the components implement; no member is called.
namespace C1.Win
{
    // Implemented by components that check their licence at construction.
    public interface ILicenseValidate
    {
    }

    // Implemented by components that carry product information.
    public interface IC1Info
    {
    }
}
