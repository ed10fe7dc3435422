using System;
using System.Globalization;

namespace SELRADEX.Utils
{
    public static class Common
    {
        /// <summary>Reads a date typed as dd/MM/yyyy (the masked editors' format); null when it is empty or no date.</summary>
        public static DateTime? ConvertToDate(string text)
        {
            if (string.IsNullOrWhiteSpace(text)) return null;
            DateTime date;
            if (DateTime.TryParseExact(text.Trim(), new[] { "dd/MM/yyyy", "d/M/yyyy", "dd-MM-yyyy" }, CultureInfo.InvariantCulture, DateTimeStyles.None, out date))
                return date;
            return null;
        }
    }
}
