/*
 * Declares user account storage: adding users, lookup by id or by credentials, and username
 * availability checks.
 */
using System.Web;

namespace CMS.Models
{
    public interface IUserRepositry
    {
        void AddUser(User user);
        User GetUser(int uid);
        User GetUser(string userName, string password);
        bool IsUsernameAvailable(string username);
    }
}
