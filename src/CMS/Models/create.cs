using System.Web;

namespace CMS.Models
{
    public class create
    {
        /// <summary>
        /// Static, so every instance shares the last user set across requests; setting it on one
        /// instance changes getUser for all.
        /// </summary>
        static int user;

        public create() { }

        public create(int user_id)
        {
            setUser(user_id);
        }
        public void setUser(int user_id)
        {
            user = user_id;
        }
        public  int getUser()
        {
            return user;
        }
    }
}
