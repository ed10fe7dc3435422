/*
 * Flat row linking a user's id and name to a conference's id and name, plus attending_as.
 */
using System.Web;

namespace CMS
{
    public class vw_myevents
    {
        public int userid { get; set; }
        public string user { get; set; }
        public int conferenceid { get; set; }
        public string conference { get; set; }
        public int attending_as { get; set; }
    }
}
