/*
 * Records one coat of paint on an isometric part: which paint, its layer number and thickness, an
 * optional surface and result, the report, an optional notification, a remark and an entry date.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Painting
    {
        [Required]
        public int IsoPartID { get; set; }
        [Required]
        public int PaintingID { get; set; }
        public Nullable<int> NotificationID { get; set; }
        [Required]
        public int ReportID { get; set; }
        [Required]
        public int PaintID { get; set; }
        [Required]
        public double Thk { get; set; }
        /// <summary>
        /// The layer number is a byte, so it ranges from 0 to 255.
        /// </summary>
        [Required]
        public byte LayerNumber { get; set; }
        public Nullable<double> Surface { get; set; }
        public Nullable<byte> ResultID { get; set; }
        [MaxLength(50)]
        public string Remark { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }

        public virtual IsoPart IsoPart { get; set; }
        public virtual Paint Paint { get; set; }
        /// <summary>
        /// Notification and Report are both Report objects; of their ID fields, only NotificationID
        /// may be null.
        /// </summary>
        public virtual Report Notification { get; set; }
        public virtual Report Report { get; set; }
        public virtual Result Result { get; set; }
    }
}
