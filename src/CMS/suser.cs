/*
 * Entity linking a submission and a tbluser, with a nullable suser1 int and a name.
 */
using System;
using System.Web;

namespace CMS
{
    public class suser
    {
        public Nullable<int> suser1 { get; set; }
        public int submission { get; set; }
        public string name { get; set; }
    
        public virtual submission submission1 { get; set; }
        public virtual tbluser tbluser { get; set; }
    }
}
