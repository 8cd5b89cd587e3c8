// Stand-in for the C1 components' licence-owner interfaces and the localized property-grid attributes of the express table.
using System.ComponentModel;
using System.Reflection;
using C1.Util.Localization;

namespace C1.Win
{
    // A component that tells its licence provider which assembly created it.
    public interface IProviderInfoOwner
    {
        Assembly Caller { get; }
    }

    // A component that hands its licence provider extra information.
    public interface IProviderInfoOwner2
    {
        string Info { get; }
    }
}

namespace C1.Util.Localization
{
    // A description looked up by key; the stand-in shows the English text it is given.
    public class LocDescriptionAttribute : System.ComponentModel.DescriptionAttribute
    {
        public LocDescriptionAttribute(string key, string text) : base(C1Localizer.GetString(text)) { }
    }

    public class LocCategoryAttribute : CategoryAttribute
    {
        public LocCategoryAttribute(string category) : base(C1Localizer.GetString(category)) { }
    }
}
