/*
 * Adds a user as invited speaker of a conference. The two-int constructor checks that both rows
 * exist, and post then calls add_speaker with the stored ids.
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

    public class Add_InvitedSpeaker
    {
        public int j;
        public List<tblConference> conf;
        public List<tbluser> user;
        public int id;
        public int a;
        public string name;
        public int conf_id;

        public Add_InvitedSpeaker(int id, int a)
        {

            context = new db_CMSEntities();
            // Single throws when no user has this id, so an unknown user fails at construction,
            // before any insert.
            tbluser queryb = context.tblusers.Single(x => x.id == id);
            this.id = id;
            tblConference querya = context.tblConferences.Single(x => x.id == a);
            this.a = a;
            conf_id = a;
            j = conf_id;
        }
        /// <summary>
        /// Field initializers run before any constructor body, so the parameterless constructor
        /// keeps this context and the other constructor replaces it.
        /// </summary>
        db_CMSEntities context = new db_CMSEntities();
        public Add_InvitedSpeaker()
        {
        }

       public void post()
        {
            try
            {
                context.add_speaker(id, a);
            }
            catch (Exception ex)
            {
                // A message containing UNIQUE becomes a duplicate-speaker error that wraps the
                // original, and any other error is rethrown unchanged.
                if (ex.Message.Contains("UNIQUE"))
                    throw new InvalidOperationException("The speaker is already added to this conference.", ex);
                throw;
            }
        }

    }

}
