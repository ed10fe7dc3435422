/*
 * Pairs one document with one report through DocID and ReportID. It adds an optional receive date,
 * a remark of up to 100 characters and an entry date.
 */
namespace CMS.Core
{
    using System;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;
    /// <summary>
    /// Brige between DOC and REPORT TABLES
    /// </summary>
    public class DocTransmital
    {

        /// <summary>
        /// Key is declared explicitly because the name DocTransID does not follow the
        /// class-name-plus-ID convention that Entity Framework uses to find keys.
        /// </summary>
        [Required]
        [Key]
        public int DocTransID { get; set; }

        [Required]
        public int ReportID { get; set; }
        [Required]
        public int DocID { get; set; }
        public DateTime? RecieveDate { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        public DateTime? DataEntryDate { get; set; }

        public virtual Report Report { get; set; }
        public virtual Document Document { get; set; }
    }
}
