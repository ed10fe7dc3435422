/*
 * Loads the participants_list rows that match a conference id, and keeps that id in both conf_id
 * and j; conf and user stay null.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class ListofParticipant
    {
        public int j;
        public int conf_id;
        public List<tblConference> conf;
        public List<tbluser> user;
        private db_CMSEntities context;
        public List<participants_list> list;

        public ListofParticipant(int id)
        {
            context=new db_CMSEntities();
            conf_id = id;
            // The filter compares the row's id column to the conference id; no match yields an
            // empty list.
            list = context.participants_list.Where(x => x.id == id).ToList<participants_list>();
            j = conf_id;
        }
    }
}
