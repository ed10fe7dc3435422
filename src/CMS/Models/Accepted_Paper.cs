/*
 * Holds the accepted papers of one conference, read from the vw_accepted_papers view by the int
 * constructor.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Data.Entity;
using System.Linq;
using System.Web;
using CMS.Assets;


namespace CMS.Models
{
    public class Accepted_Paper
    {
        public int j;
        public List<submission> partcipants;
        public List<attending> att;
        /// <summary>
        /// This field is static, so every instance shares it, and the latest constructor or
        /// setConference_id call sets it for all of them.
        /// </summary>
        static int conf_id;
        public string conference_name;
        public int user_id;
        public string user_name;
        public string title;
        public string description;
        public List<vw_accepted_papers> list;

        
        public Accepted_Paper(int id)
        {
            conf_id = id;
            db_CMSEntities context = new db_CMSEntities();
            list = context.vw_accepted_papers.Where(x => x.conference == id).ToList();
            j = id;
        }

        public Accepted_Paper()
        {
        }
        /// <summary>
        /// Keeps the shared conf_id and the public j in step; list is not reloaded.
        /// </summary>
        public void setConference_id(int i)
        {
            conf_id = i;
            j = i;
        }
    }

}
