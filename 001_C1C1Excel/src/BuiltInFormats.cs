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
        
        static string[] _eraGgg;
        static string[] _eraGg;
        static string[] _eraG;
        static DateTime _minJpDate;
        static Calendar _jpCalendar;

        // The built-in number formats of the file format (index: format code) and the Japanese eras
        // (Meiji, Taisho, Showa, Heisei, Reiwa) by full name, short name and letter.
        static BuiltInFormats()
        {
            string[] formats = {
                "General", "0", "0.00", "#,##0", "#,##0.00",
                "\"$\"#,##0_);(\"$\"#,##0)", "\"$\"#,##0_);[Red](\"$\"#,##0)",
                "\"$\"#,##0.00_);(\"$\"#,##0.00)", "\"$\"#,##0.00_);[Red](\"$\"#,##0.00)",
                "0%", "0.00%", "0.00E+00", "# ?/?", "# ??/??", "m/d/yy", "d-mmm-yy", "d-mmm", "mmm-yy",
                "h:mm AM/PM", "h:mm:ss AM/PM", "h:mm", "h:mm:ss", "m/d/yy h:mm" };
            string[] formats37 = {
                "#,##0_);(#,##0)", "#,##0_);[Red](#,##0)", "#,##0.00_);(#,##0.00)", "#,##0.00_);[Red](#,##0.00)",
                "_(* #,##0_);_(* (#,##0);_(* \"-\"_);_(@_)", "_(\"$\"* #,##0_);_(\"$\"* (#,##0);_(\"$\"* \"-\"_);_(@_)",
                "_(* #,##0.00_);_(* (#,##0.00);_(* \"-\"??_);_(@_)",
                "_(\"$\"* #,##0.00_);_(\"$\"* (#,##0.00);_(\"$\"* \"-\"??_);_(@_)",
                "mm:ss", "[h]:mm:ss", "mm:ss.0", "##0.0E+0", "@" };
            _formats = new Hashtable();
            for (int i = 0; i < formats.Length; i++)
                _formats[(short)i] = formats[i];
            for (int i = 0; i < formats37.Length; i++)
                _formats[(short)(37 + i)] = formats37[i];

            _eraGgg = new string[] { "\u660E\u6CBB", "\u5927\u6B63", "\u662D\u548C", "\u5E73\u6210", "\u4EE4\u548C" };
            _eraGg = new string[] { "\u660E", "\u5927", "\u662D", "\u5E73", "\u4EE4" };
            _eraG = new string[] { "M", "T", "S", "H", "R" };
            _minJpDate = new JapaneseCalendar().MinSupportedDateTime;
        }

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
                int era = _jpCalendar.GetEra(value);
                // Era tables are indexed from zero while eras are numbered from one, hence era - 1.
                // The longer patterns are replaced first so that a single "g" does not eat part of
                // "gg" or "ggg".
                fmt = XLStyle.ReplaceUnquoted(fmt, "ggg", _eraGgg[era - 1]);
                fmt = XLStyle.ReplaceUnquoted(fmt, "gg", _eraGg[era - 1]);
                fmt = XLStyle.ReplaceUnquoted(fmt, "g", _eraG[era - 1]);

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
