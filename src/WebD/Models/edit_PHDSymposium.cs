/*
 * The constructor loads a submission's title and description into public fields, which the caller
 * may change before ed_phd writes them back on the same context. The conference id goes into j and
 * into a static field shared by all instances. The write changes the row only if its subtype is 3,
 * and the constructor throws if the id has no row.
 */
using System.Linq;

namespace CMS.Models
{
    // Loads a PhD symposium submission for editing; ed_phd saves its title and description.
    public class edit_PHDSymposium
    {
        public static int conference_id;
        public int j;
        public int phd_id;
        public string title;
        public string discription;
        private db_CMSEntities context;

        public edit_PHDSymposium(int id, int con_id)
        {
            context = new db_CMSEntities();
            submission s = context.submissions.Single(x => x.id == id);
            phd_id = id;
            title = s.title;
            discription = s.discription;
            setConference_id(con_id);
            j = con_id;
        }

        public void setConference_id(int i)
        {
            conference_id = i;
        }

        public void ed_phd()
        {
            context.update_symposium(phd_id, title, discription);
        }
    }
}
