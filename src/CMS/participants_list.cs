/*
 * Flat record of one participant's details; id is nullable, while user_id always holds a value.
 */
using System;
using System.Web;

namespace CMS
{
    public class participants_list
    {
        public string user_name { get; set; }
        public string name { get; set; }
        public Nullable<int> id { get; set; }
        public int user_id { get; set; }
        public string email { get; set; }
        public string research_area { get; set; }
    }
}
