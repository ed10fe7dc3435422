/*
 * Maps a contract row holding its number, the contractor that owns it and its entry date. It also
 * holds the task works recorded under it, and the constructor starts that set empty.
 */
namespace CMS.Core
{
    using System;
    using System.Collections.Generic;
    using System.Data.Entity.Spatial;

    public class Contract
    {
        public Contract()
        {
            // Starting TaskWorks as an empty set lets a new contract take task works before it is
            // saved, without a null check.
            TaskWorks = new HashSet<TaskWork>();
        }

        [System.ComponentModel.DataAnnotations.Required]
        public int ContractID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int ContractorID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public DateTime DataEntryDate { get; set; }
        /// <summary>
        /// ContractNo must be present and at most 50 characters, so validation on save rejects
        /// longer numbers.
        /// </summary>
        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string ContractNo { get; set; }
        
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
        public virtual Contractor Contractor { get; set; }

    }
}
