/*
 * Loads the participant-view rows for one conference whose attending_as is 1, as the list of
 * invited speakers. Only participants is filled; conference and userNames stay null, and j and
 * conf_id both hold the conference id passed in.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class Invited_Speaker
    {
        public int j;
        public List<tblConference> conference;
        public List<tbluser> userNames;
        public List<vw_particapants> participants;
        private db_CMSEntities context;
        public int conf_id;

        public Invited_Speaker(int id)
        {
            context = new db_CMSEntities();
            conf_id = id;
            db_CMSEntities db=new db_CMSEntities();
            // ToList runs the query here, so participants is a snapshot taken at construction and
            // is empty, not null, when nothing matches.
            participants = db.vw_particapants.Where(x => x.conference_id == id && x.attending_as==1).ToList<vw_particapants>();
            j = conf_id;
        }
    }
}
