using System.Web;

namespace CMS.Models
{
    public class create
    {
        /// <summary>
        /// Kept in the current user's session when one exists, so instances within that session
        /// share the last user set; otherwise held per instance.
        /// </summary>
        int user;

        private const string UserKey = "CMS.Models.create.user";

        public create() { }

        public create(int user_id)
        {
            setUser(user_id);
        }
        public void setUser(int user_id)
        {
            user = user_id;
            if (HttpContext.Current != null && HttpContext.Current.Session != null)
                HttpContext.Current.Session[UserKey] = user_id;
        }
        public  int getUser()
        {
            if (HttpContext.Current != null && HttpContext.Current.Session != null
                && HttpContext.Current.Session[UserKey] is int)
                return (int)HttpContext.Current.Session[UserKey];
            return user;
        }
    }
}
