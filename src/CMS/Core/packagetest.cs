/*
 * Records one test of a test package: its required notification, an optional test date, an
 * optional result report and result, and an entry date.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class PackageTest
    {
        [Required]
        public int PTestID { get; set; }
        [Required]
        public int PackageID { get; set; }
        [Required]
        public int NotID { get; set; }
        public Nullable<System.DateTime> TestDate { get; set; }
        public Nullable<int> ReportID { get; set; }
        public Nullable<byte> ResultID { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }

        /// <summary>
        /// These are two properties of the same Report type, kept apart as the notification and the
        /// result report.
        /// </summary>
        public virtual Report Notification { get; set; }
        public virtual Report Report { get; set; }
        public virtual Result Result { get; set; }
        public virtual TestPackage TestPackage { get; set; }
    }
}
