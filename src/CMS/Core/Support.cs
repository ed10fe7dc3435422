/*
 * Describes a support by a required name of up to 50 characters, with an optional detail, punch
 * flag, size, thickness and entry date, and gathers the joint histories tied to it.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Support
    {
        public Support()
        {
            // The set starts empty, so callers can add joint histories at once without a null
            // check.
            this.JointHistories = new HashSet<JointHistory>();
        }

        [Required, Key]
        public int SupportID { get; set; }

        [Required,MaxLength(50)]
        public string Name { get; set; }
        public string Detail { get; set; }
        public Nullable<bool> PunchB { get; set; }
        public Nullable<double> Size { get; set; }
        public Nullable<double> THK { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }

        public virtual ICollection<JointHistory> JointHistories { get; set; }
    }
}
