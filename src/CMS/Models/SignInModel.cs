/*
 * Checks an email and password against the stored user. After compare, signin, message and getId()
 * carry the result.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class SignInModel
    {
        public bool signin;
        public string message;
        public string email;
        private int id;
        public void compare(string email, string password)
        {
            this.email=email;
            db_CMSEntities context = new db_CMSEntities();
            try
            {
                // Single throws when no user, or more than one, has this email, and the catch
                // below then leaves message untouched.
                tbluser u = context.tblusers.Single(x => x.email == email);
                // The id is stored before the password check, so getId() returns the user's id
                // even when the password is wrong.
                id = u.id;
                // The stored and given passwords are compared as exact, case-sensitive strings.
                if (u.password == password)
                {
                    signin = true;
                    message = "login successfull";
                }
                else
                {
                    message = "Wrong Email or Password";
                }
            }
            catch(Exception e)
            {
                string s = e.Message;
                // A failed lookup only clears signin; the exception message is kept in a local and
                // not shown.
                signin = false;
            }

        }
        public int getId()
        {
            return id;
        }
    }
}
