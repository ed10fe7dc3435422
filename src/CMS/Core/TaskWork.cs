/*
 * Records one task work item with required links to a task activity and a contract, plus many
 * optional links, hours, dates and a result. Each link is kept twice, as a raw ID and as a
 * reference property of the matching type. Nothing here keeps an ID and its reference in step, so
 * code that changes one must look after the other.
 */
namespace CMS.Core
{
    public class TaskWork
    {
        [System.ComponentModel.DataAnnotations.Required]
        public int TaskID { get; set; }
        /// <summary>
        /// Every System.Nullable field here is optional, and null means no value rather than zero.
        /// </summary>
        public System.Nullable<short> TypeID { get; set; }
        public System.Nullable<int> Number { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int TaskActivityID { get; set; }
        public System.Nullable<int> Level4NumberID { get; set; }
        public System.Nullable<short> ModuleID { get; set; }
        public System.Nullable<int> SpentMH { get; set; }
        public System.Nullable<int> EstimMH { get; set; }
        public System.Nullable<System.DateTime> StartDate { get; set; }
        public System.Nullable<System.DateTime> EndDate { get; set; }
        public System.Nullable<System.DateTime> DataEntryDate { get; set; }
        public System.Nullable<int> ReportID { get; set; }
        public System.Nullable<byte> ResultID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int ContractID { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(100)]
        public string Description { get; set; }
        public System.Nullable<int> NotificationID { get; set; }
        public System.Nullable<byte> TaskDepartmentID { get; set; }
        public System.Nullable<int> IsoMetricID { get; set; }
        public System.Nullable<int> EquipmentID { get; set; }
        public System.Nullable<int> DocID { get; set; }
        public virtual Contract Contract { get; set; }
        /// <summary>
        /// There is no DepartmentID in this class; TaskDepartmentID is its only department ID.
        /// </summary>
        public virtual Department Department { get; set; }
        /// <summary>
        /// Notification and Report are both of type Report, so a single Report object can fill
        /// either role.
        /// </summary>
        public virtual Report Notification { get; set; }
        public virtual Report Report { get; set; }
        public virtual Result Result { get; set; }
        public virtual TaskActivity TaskActivity { get; set; }

        public virtual IsoMetric IsoMetric { get; set; }
        public virtual Document Document { get; set; }
        public virtual Equipment Equipment { get; set; }
    }
}
