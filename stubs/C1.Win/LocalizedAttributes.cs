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

        // Passes the texts of the form and its controls through the localizer; components may be null.
        public static void LocalizeForm(Form form, IContainer components)
        {
            LocalizeControl(form);
        }

        private static void LocalizeControl(Control control)
        {
            string text = S(control.Text);
            if (text != control.Text)
                control.Text = text;
            foreach (Control child in control.Controls)
                LocalizeControl(child);
        }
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
