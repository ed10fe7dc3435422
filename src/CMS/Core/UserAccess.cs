/*
 * Holds one user's access settings within a group: a user name, one bool per work area or feature,
 * an FTP permission byte and an optional contractor. Validation comes only from the
 * DataAnnotations attributes, and no code here checks that the flags agree with one another.
 */
namespace CMS.Core
{
    public class UserAccess
    {
        [System.ComponentModel.DataAnnotations.Required]
        public int UserAccessID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public short GroupID { get; set; }
        /// <summary>
        /// By default Required rejects a null, empty or whitespace-only name, and MaxLength(60)
        /// rejects anything longer than 60 characters.
        /// </summary>
        [System.ComponentModel.DataAnnotations.MaxLength(60)]
        [System.ComponentModel.DataAnnotations.Required]
        public string UserName { get; set; }
        /// <summary>
        /// Required on a bool never fails, because a bool is never null, so false is a valid answer
        /// for every flag below.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public bool Fitup { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Welding { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool NDT { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool TestPackage { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Mechanical { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Electrical { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Civil { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Piping { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool FEDesigner { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool FEDicipline { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Company { get; set; }
        /// <summary>
        /// As a byte, FTPPermission holds 0 to 255, and no code here limits it to a smaller set.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public byte FTPPermission { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool ProjectAccess { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public bool Painting { get; set; }
        /// <summary>
        /// A null ContractorID lets a user belong to no contractor; Contractor is the matching
        /// reference.
        /// </summary>
        public System.Nullable<int> ContractorID { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        public string Remark { get; set; }

        public virtual Contractor Contractor { get; set; }
        public virtual Group Group { get; set; }
    }

}
