// Stand-in for the C1 components' localizer: returns the English text it is given.
namespace C1.Util.Localization
{
    public static class C1Localizer
    {
        public static string GetString(string text)
        {
            return text;
        }
    }
}
