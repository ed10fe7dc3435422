/*
 * Adds a user as participant of a conference. The constructor fails through Single unless both the
 * user and the conference exist, and post then calls add_participant.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Data.Entity;
using System.Linq;
using System.Web;
using CMS.Assets;


namespace CMS.Models

{

    public class Add_ListofParticipant
    {
        public int j;
        public List<tblConference> conf;
        public List<tbluser> user;
        public int id;
        /// <summary>
        /// This is set only in the constructor, which is the class's sole constructor, so post
        /// always has a context.
        /// </summary>
        private db_CMSEntities context;
        public int a;
        public int conf_id;

        public Add_ListofParticipant(int id, int a)
        {
            context = new db_CMSEntities();
            tbluser queryb = context.tblusers.Single(x => x.id == id);
            this.id = id;
            tblConference querya = context.tblConferences.Single(x => x.id == a);
            this.a = a;
            conf_id = a;
            j = a;
        }

        public void post()
        {
            context.add_participant(id, a);
        }

    }

}
