/*
 * Flat row for one conference participant: the conference's id and name, and the user's id, name,
 * email, research area and attending_as.
 */
using System.Web;

namespace CMS
{
    public class vw_particapants
    {
        public int conference_id { get; set; }
        public string conference_name { get; set; }
        public int user_id { get; set; }
        public string user_name { get; set; }
        public int attending_as { get; set; }
        public string email { get; set; }
        public string research_area { get; set; }
    }
}
