/*
 * Records a report referred to a group: the referral text of up to 60 characters, the referral
 * date, an optional receive date and remark, an entry date and a contractor.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Refer
    {

        [Required]
        public int ReferID { get; set; }
        [Required]
        public short GroupID { get; set; }
        [Required]
        public int ReportID { get; set; }
        [Required,MaxLength(60)]
        public string Referral { get; set; }
        [Required]
        public DateTime ReferDate { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        /// <summary>
        /// This is nullable, unlike ReferDate, which always holds a value; null leaves the receive
        /// date unset.
        /// </summary>
        public DateTime? ReceiveDate { get; set; }
        public DateTime? DataEntryDate { get; set; }
        [Required]
        public int ContractorID { get; set; }

        public virtual Report Report { get; set; }
        public virtual Contractor Contractor { get; set; }
        public virtual Group Group { get; set; }

    }
}
