/*
 * Loads one user by id and copies its profile fields into public fields for display.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class userProfile
    {
        public string email;
        public string researchArea;
        public string Country;
        public string city;
        public string biography;
        public string workplace;
        public string name;
        public tbluser user;
      
        public List<tblConference> conference;
       
        public userProfile(int id)
        {

            db_CMSEntities d = new db_CMSEntities();
           
             // Single throws if no user has this id, so the constructor succeeds only for an
             // existing id.
             user = d.tblusers.Single(x=>x.id==id); //geting that specific user
              email=user.email;
              researchArea=user.research_area;
              Country=user.country;
              city=user.city;
            biography=user.biography;
            workplace= user.workplace;
            name=user.name;
        }
    }
}
