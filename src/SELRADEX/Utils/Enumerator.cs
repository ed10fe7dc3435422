using System;
using System.Collections.Generic;
using System.Linq;

namespace SELRADEX.Utils
{
    /// <summary>A value and its display name, for binding an enum to a combo.</summary>
    public class EnumItem
    {
        public int Value { get; set; }
        public string Name { get; set; }
    }

    /// <summary>Lists the values of an enum as EnumItems; where two names share a value the first declared one is shown.</summary>
    public static class Enumerator<TEnum> where TEnum : struct
    {
        public static List<EnumItem> ToList()
        {
            var names = Enum.GetNames(typeof(TEnum));
            var items = new List<EnumItem>();
            foreach (var name in names)
            {
                var value = Convert.ToInt32(Enum.Parse(typeof(TEnum), name));
                if (items.Any(r => r.Value == value)) continue;
                items.Add(new EnumItem { Value = value, Name = name.Replace('_', ' ') });
            }
            return items;
        }

        public static List<EnumItem> ToList(int[] values)
        {
            return ToList().Where(r => values.Contains(r.Value)).ToList();
        }

        public static string Name(int? value)
        {
            if (!value.HasValue) return null;
            return ToList().Where(r => r.Value == value.Value).Select(r => r.Name).FirstOrDefault();
        }
    }
}
