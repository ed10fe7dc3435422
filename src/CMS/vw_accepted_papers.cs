/*
 * Flat row pairing a name with a title, a discription and a conference id.
 */
using System.Web;

namespace CMS
{
    public class vw_accepted_papers
    {
        public string name { get; set; }
        public string title { get; set; }
        public string discription { get; set; }
        public int conference { get; set; }
    }
}
