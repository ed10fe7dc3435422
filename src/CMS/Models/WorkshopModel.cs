/*
 * Loads and creates subtype 2 submissions for one conference, and links users to them by email.
 * The int constructor loads that conference's submissions into participants. post stores a new one
 * and returns its id, which can then go to Add_speakers and Add_organizers as sub. Every method
 * except the constructors reads conference_id, so set it first through the int constructor or
 * setConference_id; the parameterless constructor leaves it 0. att is not filled here.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using CMS;

namespace CMS.Models
{
    public class WorkshopModel
    {
        /// <summary>
        /// Kept equal to conference_id by the int constructor and by setConference_id.
        /// </summary>
        public int j;
        public List<submission> participants;
        public List<attending> att;
        private int conference_id;
        


        public string conference_name;

        public int user_id;

        public string user_name;

        public string title;
        public string description;

        public string[] speakers;
        public string[] organizers;
        
        public WorkshopModel(int id)
        {
            conference_id = id;
            db_CMSEntities d = new db_CMSEntities();
            participants = d.submissions.Where(x => x.conference == conference_id && x.subtype==2).ToList();

            setConference_id(conference_id);
            j = conference_id;
        }

        public WorkshopModel()
        {
        }
        public void setConference_id(int i)
        {
            conference_id = i;
            this.j = i;
        }

        public int post()
        {
            db_CMSEntities d = new db_CMSEntities();
            d.add_workshops(this.title, this.description, conference_id);
            // The id is found as the highest id among this conference's subtype 2 submissions with
            // this title, so a repeated title resolves to the newest row.
            var lastInsertedRow = (from u in d.submissions where u.conference == conference_id && u.subtype == 2 && u.title == title orderby u.id descending select u).FirstOrDefault();
            return lastInsertedRow.id;
        }
        public void Add_speakers(int sub, string s)
        {
            char[] delimiterChars = { ',', ' ', };



            db_CMSEntities d = new db_CMSEntities();

            this.speakers = s.Split(delimiterChars);
            foreach (string str in speakers)
            {
                var speaker = str;

                if (speaker != "")
                {
                    try
                    {
                        // Single throws when no user has this email; the catch recognises that
                        // case by its message.
                        int user = d.tblusers.Single(x => x.email == speaker).id;
                        d.add_wt_speaker(user, sub);
                        d.add_speaker(user, conference_id);

                    }
                    catch (Exception e)
                    {
                        // For an unknown email, a user is stored with the email in both of the
                        // first two arguments and a generated password, and then fetched again for
                        // its id. It is linked to the submission and conference and sent the
                        // password with the conference name. Any other exception is ignored, and
                        // the loop continues.
                        if (e.Message.Contains("Sequence contains no elements"))
                        {
                            Send_email se = new Send_email();

                            string password = Send_email.NewPassword();
                            d.store_user(speaker, speaker, "", "", "", "", "", password);
                            int newUser = d.tblusers.Single(x => x.email == speaker).id;
                            d.add_wt_speaker(newUser, sub);
                            d.add_speaker(newUser, conference_id);
                            conference_name = d.tblConferences.Single(x => x.id == conference_id).name;
                            se.send(speaker, conference_name, password);
                        }
                    }
                    

                }

            }
        }

        public void Add_organizers(int sub, string o)
        {
            char[] delimiterChars = { ',', ' ', };

            db_CMSEntities d = new db_CMSEntities();
            this.organizers = o.Split(delimiterChars);
            foreach (string str in organizers)
            {
                var organizer = str;

                if (organizer != "")
                {
                    try
                    {
                        int organize = d.tblusers.Single(x => x.email == organizer).id;
                        d.add_wt_oragnizer(organize, sub);
                        // Unlike the tutorial model, store_organizer is not wrapped in its own
                        // try. A failure here therefore reaches the outer catch and is ignored
                        // unless the message matches.
                        d.store_organizer(organize, conference_id);
                    }
                    catch (Exception e)
                    {
                        if (e.Message.Contains("Sequence contains no elements"))
                        {
                            Send_email se = new Send_email();

                            string password = Send_email.NewPassword();
                            d.store_user(organizer, organizer, "", "", "", "", "", password);
                            int newOrganizer = d.tblusers.Single(x => x.email == organizer).id;
                            d.add_wt_oragnizer(newOrganizer, sub);
                            d.store_organizer(newOrganizer, conference_id);
                            conference_name = d.tblConferences.Single(x => x.id == conference_id).name;
                            se.send(organizer, conference_name, password);
                        }
                    }
                    

                }
            }
        }

    }
}
