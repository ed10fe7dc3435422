/*
 * Records a quantity of one item output under a report, with the same fields as the entrance
 * record: an optional special amount and unit, a heat number, a remark, an entry date and a
 * contractor.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class MaterialOutput
    {
        [Required]
        public int OutputID { get; set; }
        [Required]
        public int ReportID { get; set; }
        [Required]
        public int ItemID { get; set; }
        [Required]
        public int Qty { get; set; }
        /// <summary>
        /// This is separate from the integer Qty, so a fractional amount in SpecialUnit can be
        /// stored; null leaves it unset.
        /// </summary>
        public Nullable<double> SpecialAmount { get; set; }
        [MaxLength(10)]
        public string SpecialUnit { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }
        [Required]
        public int ContractorID { get; set; }
        [MaxLength(25)]
        public string HeatNumber { get; set; }

        public virtual MTO MTO { get; set; }
        public virtual Report Report { get; set; }
        public virtual Contractor Contractor { get; set; }
    }
}
