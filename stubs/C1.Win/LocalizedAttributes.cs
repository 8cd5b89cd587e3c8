// Stand-in for the C1 components' localization helpers: the English texts they are given are used as they are.
using System.ComponentModel;
using System.Windows.Forms;

namespace C1.Util.Localization
{
    // Localized strings for the components' messages.
    public static class Res
    {
        public static string GetString(string text)
        {
            return C1Localizer.GetString(text);
        }
    }

    // Localized strings for designer forms.
    public static class SR
    {
        public static string S(string text)
        {
            return C1Localizer.GetString(text);
        }

        // The localizer gives every text as it is, so the form's texts stay as they are.
        public static void LocalizeForm(Form form, IContainer components) { }
    }

    public class DescriptionAttribute : System.ComponentModel.DescriptionAttribute
    {
        public DescriptionAttribute(string description) : base(C1Localizer.GetString(description)) { }
    }

    public class C1DescriptionAttribute : System.ComponentModel.DescriptionAttribute
    {
        public C1DescriptionAttribute(string description) : base(C1Localizer.GetString(description)) { }
    }

    public class LocalizedDescriptionAttribute : System.ComponentModel.DescriptionAttribute
    {
        public LocalizedDescriptionAttribute(string description) : base(C1Localizer.GetString(description)) { }
    }

    public class C1CategoryAttribute : CategoryAttribute
    {
        public C1CategoryAttribute(string category) : base(C1Localizer.GetString(category)) { }
    }

    public class LocalizedCategoryAttribute : CategoryAttribute
    {
        public LocalizedCategoryAttribute(string category) : base(C1Localizer.GetString(category)) { }
    }
}
