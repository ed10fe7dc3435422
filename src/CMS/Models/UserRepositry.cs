/*
 * Stores and looks up User accounts through its own CMSEntities context. Both lookups return null
 * instead of throwing when nothing matches or the query fails. Username availability is decided by
 * whether any user already has that name.
 */
using CMS.Models;
using System;
using System.Linq;

namespace CMS.Models
{
    public class UserRepositry : IUserRepositry
    {
        CMSEntities db = new CMSEntities();

        public User GetUser(int uid)
        {
            try
            {
                return db.Users.First(x => x.Id == uid);
            }
            catch(Exception ex)
            {
                return null;
            }
        }
        
        public void AddUser(User user)
        {
            db.Users.Add(user);
            db.SaveChanges();
        }

        public User GetUser(string userName, string password)
        {
            try
            {
                // Both user name and password must match the same row; no match or any query error
                // gives null.
                return db.Users.First(x => x.UserName.Equals(userName) && x.Password.Equals(password));
            }
            catch(Exception ex)
            {
                return null;
            }
        }

        public bool IsUsernameAvailable(string username)
        {
            try
            {
                // A found user means the name is taken. It is First throwing on no match that
                // makes the method return true.
                var execute = db.Users.First(x => x.UserName.Equals(username));
                return false;
            }
            catch(Exception ex)
            {
                return true;
            }
        }
    }
}
