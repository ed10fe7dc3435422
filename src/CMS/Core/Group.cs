/*
 * Describes a group record that belongs to one project through ProjectID and Project, has a
 * required name of at most 50 characters, and links to four related collections that the
 * constructor starts as empty sets.
 */
using System.Collections.Generic;

namespace CMS.Core {
    public class Group {


        /// <summary>
        /// Shows the group by its Name, so a list that displays the object shows the name; it
        /// returns null while Name is unset.
        /// </summary>
        public override string ToString() { return Name; }

        public Group() {

            GroupRpTypes = new HashSet<GroupRpType>();

            Refers = new HashSet<Refer>();

            ToolsGroups = new HashSet<ToolsGroup>();

            UserAccesses = new HashSet<UserAccess>();

        }

        [System.ComponentModel.DataAnnotations.Required]
        public short GroupID { get; set; }

        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Name { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public short ProjectID { get; set; }

        public virtual Project Project { get; set; }
        public virtual ICollection<GroupRpType> GroupRpTypes { get; set; }
        public virtual ICollection<Refer> Refers { get; set; }
        public virtual ICollection<ToolsGroup> ToolsGroups { get; set; }
        public virtual ICollection<UserAccess> UserAccesses { get; set; }
    }
}
