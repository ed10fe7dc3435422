/*
 * Describes one welder test record: the welder, a test number, joint type, size, thickness,
 * material class, process and position, with a required report, optional NDT request and report,
 * and a result. The ID fields sit beside reference properties, and three of those references share
 * the Report type.
 */
namespace CMS.Core
{
    public class WQT
    {
        [System.ComponentModel.DataAnnotations.Required]
        public int WQTID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int WelderID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int Number { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public byte JointTypeID { get; set; }
        /// <summary>
        /// Required on a double never fails, since a double is never null, so 0 passes and this
        /// class sets no range for Size or Thk.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public double Size { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public double Thk { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int ClassID { get; set; }
        /// <summary>
        /// ProccessID and PositionID have no reference property in this class; only their raw IDs
        /// are kept.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public byte ProccessID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public byte PositionID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int ReportID { get; set; }
        /// <summary>
        /// Unlike ReportID, NDTRequestID and NDTReportID are nullable, so a record can lack either
        /// one.
        /// </summary>
        public System.Nullable<int> NDTRequestID { get; set; }
        public System.Nullable<int> NDTReportID { get; set; }
        public System.Nullable<byte> ResultID { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(100)]
        public string Remark { get; set; }
        public System.Nullable<System.DateTime> DataEntryDate { get; set; }

        public virtual ClassMat ClassMat { get; set; }
        public virtual JointType JointType { get; set; }
        public virtual Report NDTReport { get; set; }
        public virtual Report NDTRequest { get; set; }
        public virtual Report Report { get; set; }
        public virtual Result Result { get; set; }
        public virtual Welder Welder { get; set; }
    }
}
