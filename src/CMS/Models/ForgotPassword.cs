/*
 * Holds a message string that starts out empty and has no other behaviour.
 */
using System;
using System.Web.Mvc;
using System.Net.Mail;
using System.Security.Cryptography;

namespace CMS.Models
{
    public class ForgotPassword
    {
        public String message="";
       

        public ForgotPassword()
        {
           
        }
      
    }
}
