namespace C1.C1Excel
{
	using System;
	using System.ComponentModel.Design;
	using System.Collections;
	using System.Globalization;

    internal class BuiltInFormats
    {
        /// <summary>
        /// This is the shared table of built-in number formats, keyed by format index. Callers copy
        /// from it and must not change it.
        /// </summary>
        static IDictionary _formats;
        
        static string[] _htEraGgg;
        static string[] _htEraGg;
        static string[] _htEraG;
        static DateTime _minJpDate;
        static Calendar _jpCalendar;

        internal static IDictionary GetFormats()
        {
            return _formats;
        }

        internal static string FormatJapaneseDateTime(string fmt, DateTime value)
        {
            // Dates before the first date the Japanese calendar supports drop to the plain
            // Gregorian path further down.
            if (value >= _minJpDate) // Formatting with the Japanese calendar
            {
                if (_jpCalendar == null)
                    _jpCalendar = new JapaneseCalendar();
                
                // Replace era patterns.
                int i = _jpCalendar.GetEra(value);
                // Era tables are indexed from zero while eras are numbered from one, hence i - 1.
                // The longer patterns are replaced first so that a single "g" does not eat part of
                // "gg" or "ggg".
                fmt = XLStyle.ReplaceUnquoted(fmt, "ggg", _htEraGgg[i - 1]);
                fmt = XLStyle.ReplaceUnquoted(fmt, "gg", _htEraGg[i - 1]);
                fmt = XLStyle.ReplaceUnquoted(fmt, "g", _htEraG[i - 1]);

                // Replace year patterns.
                fmt = XLStyle.ReplaceUnquoted(fmt, "ee", _jpCalendar.GetYear(value).ToString("00"));
                // "ee" is replaced before "e" so the two-digit year pattern is not split into two.
                fmt = XLStyle.ReplaceUnquoted(fmt, "e", _jpCalendar.GetYear(value).ToString());

                return value.ToString(fmt);
            }

            // Delegate to standard formatting.
            fmt = fmt.Replace("ee", "yyyy");
            fmt = fmt.Replace("e", "yyyy");
            return value.ToString(fmt);
        }
    }
}
