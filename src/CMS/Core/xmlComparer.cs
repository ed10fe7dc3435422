/*
 * Treats two XElements as equal when their names match, ignoring attributes and content. NDTResult
 * passes it to Contains to test for a child by name.
 */
using System.Collections.Generic;
using System.Xml.Linq;

namespace CMS.Core
{
    public class xmlComparer : IEqualityComparer<XElement>
    {
        public bool Equals(XElement x, XElement y)
        {
            if (x.Name == y.Name)
                return true;
            else
                return false;
        }

        /// <summary>
        /// Hashes the name alone, so it agrees with Equals.
        /// </summary>
        public int GetHashCode(XElement obj)
        {
            return obj.Name.GetHashCode();
        }
    }
}
