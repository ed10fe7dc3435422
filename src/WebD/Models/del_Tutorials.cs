/*
 * Finds a submission by id and keeps its id, and records the conference id in a static field that
 * every instance shares. delete removes the submission's suser rows first and then the tutorial
 * row, which is removed only if its subtype is 1.
 */
using System.Linq;

namespace CMS.Models
{
    // Deletes a tutorial submission with its speakers and organizers.
    public class del_Tutorials
    {
        public static int conference_id;
        public int tutorials_id;

        public del_Tutorials(int id, int con_id)
        {
            db_CMSEntities context = new db_CMSEntities();
            tutorials_id = context.submissions.Single(x => x.id == id).id;
            setConference_id(con_id);
        }

        public void setConference_id(int i)
        {
            conference_id = i;
        }

        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            db.delete_suers(tutorials_id);
            db.delete_tutorials(tutorials_id);
        }
    }
}
