/*
 * The constructor loads a submission's title and description into public fields, which the caller
 * may change before ed_extraEvent writes them back on the same context. The conference id goes
 * into j and into a static field shared by all instances. The write changes the row only if its
 * subtype is 4, and the constructor throws if the id has no row.
 */
using System.Linq;

namespace CMS.Models
{
    // Loads an extra event submission for editing; ed_extraEvent saves its title and description.
    public class edit_ExtraEvent
    {
        public static int conference_id;
        public int j;
        public int extra_id;
        public string title;
        public string discription;
        private db_CMSEntities context;

        public edit_ExtraEvent(int id, int con_id)
        {
            context = new db_CMSEntities();
            submission s = context.submissions.Single(x => x.id == id);
            extra_id = id;
            title = s.title;
            discription = s.discription;
            setConference_id(con_id);
            j = con_id;
        }

        public void setConference_id(int i)
        {
            conference_id = i;
        }

        public void ed_extraEvent()
        {
            context.update_extraEvent(extra_id, title, discription);
        }
    }
}
