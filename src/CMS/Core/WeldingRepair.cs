/*
 * Describes a welding repair mapped to the WeldingRepair table, with required keys for the repair,
 * the rejection and the fitup report, optional references to a weld report, results and welders,
 * and remarks and flags. It can raise PropertyChanged through OnPropertyChanged and make a copy of
 * itself through Clone, which shares the referenced objects instead of duplicating them.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;

namespace CMS.Core {
    [System.ComponentModel.DataAnnotations.Schema.Table("WeldingRepair")]
    public class WeldingRepair : INotifyPropertyChanged, ICloneable {

        public event PropertyChangedEventHandler PropertyChanged;

        /// <summary>
        /// Builds a new instance by assigning each property declared here one by one. Navigation
        /// objects such as Fitter or WeldResult are copied as references, so the copy and the
        /// original point at the same related objects, and handlers attached to PropertyChanged are
        /// not carried over.
        /// </summary>
        public object Clone() {

            Core.WeldingRepair clone = new WeldingRepair() { RepairID = this.RepairID, DeactiveRecord = this.DeactiveRecord, CostumWPS = this.CostumWPS, DataEntryDate = this.DataEntryDate, Fitter = this.Fitter, FitterID = this.FitterID, Fitup = this.Fitup, FitupRemark = this.FitupRemark, FitupReportID = this.FitupReportID, FitupResultID = this.FitupResultID, FitupResult = this.FitupResult, GT1 = this.GT1, GT2 = this.GT2, GT1ID = this.GT1ID, GT2ID = this.GT2ID, NDTPWHT = this.NDTPWHT, NDTRejID = this.NDTRejID, Production = this.Production, SM1 = this.SM1, SM1ID = this.SM1ID, SM2ID = this.SM2ID, SM2 = this.SM2, TW = this.TW, TWID = this.TWID, Weld = this.Weld, WeldRemark = this.WeldRemark, WeldReportID = this.WeldReportID, WeldResult = this.WeldResult, WeldResultID = this.WeldResultID };

            return clone;

        }

        /// <summary>
        /// Raises PropertyChanged with the given name. When it is called without an argument,
        /// CallerMemberName supplies the caller's name, so a call from a property setter reports
        /// that property; the null check skips raising the event when no handler is attached.
        /// </summary>
        public void OnPropertyChanged([CallerMemberName]string memberName = "") {

            if (PropertyChanged != null) {

                PropertyChanged(this, new PropertyChangedEventArgs(memberName));

            }

        }

        [System.ComponentModel.DataAnnotations.Required]
        public int RepairID { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public int NDTRejID { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public int FitupReportID { get; set; }

        /// <summary>
        /// Nullable, so a repair can exist before its fitup result is known; the byte type matches
        /// Result.ResultID.
        /// </summary>
        public Nullable<byte> FitupResultID { get; set; }

        public Nullable<int> TWID { get; set; }

        [System.ComponentModel.DataAnnotations.MaxLength(200)]
        public string FitupRemark { get; set; }

        public Nullable<int> WeldReportID { get; set; }

        public Nullable<int> GT1ID { get; set; }

        public Nullable<int> SM1ID { get; set; }

        public Nullable<int> GT2ID { get; set; }

        public Nullable<int> SM2ID { get; set; }

        public Nullable<byte> WeldResultID { get; set; }

        [System.ComponentModel.DataAnnotations.MaxLength(100)]
        public string WeldRemark { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public bool Production { get; set; }

        public Nullable<int> FitterID { get; set; }

        public Nullable<byte> CostumWPS { get; set; }

        public Nullable<System.DateTime> DataEntryDate { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public bool DeactiveRecord { get; set; }

        public virtual NDTPWHT NDTPWHT { get; set; }
        public virtual Report Fitup { get; set; }
        public virtual Report Weld { get; set; }
        public virtual Result FitupResult { get; set; }
        public virtual Result WeldResult { get; set; }
        public virtual Welder Fitter { get; set; }
        public virtual Welder GT1 { get; set; }
        public virtual Welder GT2 { get; set; }
        public virtual Welder SM1 { get; set; }
        public virtual Welder SM2 { get; set; }
        public virtual Welder TW { get; set; }
    }
}
