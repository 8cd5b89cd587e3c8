// Stand-in for the program's licence provider library: the provider never grants a licence.
using System;
using System.ComponentModel;

namespace Xheo.Licensing
{
    public class ExtendedLicenseProvider : LicenseProvider
    {
        public override System.ComponentModel.License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            if (allowExceptions)
                throw new LicenseException(type, instance, "No licence is installed for " + type.FullName + ".");
            return null;
        }
    }

    // The licence the provider would grant; as it grants none, no instance is ever made.
    public abstract class License : System.ComponentModel.License
    {
    }
}
