// Stand-in for the C1 components' licence provider: it never grants a licence.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace C1.Win
{
    public class ProviderInfo : LicenseProvider
    {
        public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            if (allowExceptions)
                throw new LicenseException(type, instance, "No licence is installed for " + type.FullName + ".");
            return null;
        }

        // Checks the licence of a component in its constructor; throws LicenseException, as no licence is granted.
        public static void Validate(Type type, object instance)
        {
            new ProviderInfo().GetLicense(LicenseManager.CurrentContext, type, instance, true);
        }

        // Shows the component's name and version, and that no licence is installed.
        public static void ShowAboutBox(object instance)
        {
            Type type = instance.GetType();
            MessageBox.Show(type.FullName + " " + type.Assembly.GetName().Version + "\nNo licence is installed.", "About " + type.Name);
        }
    }
}
