/*
 * Maps one record of the NDTPWHT table, holding its keys, report fields and an XML result blob in
 * ResultDetail. The read-only properties near the top rebuild an NDTResult from that XML each time
 * they are read. GetNDTResult is their common path from the stored string to the parsed defect,
 * heat-treatment and hardness lists. Listeners are notified through PropertyChanged.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Runtime.CompilerServices;
using System.Xml.Linq;

namespace CMS.Core
{
	[Table("NDTPWHT")]
	public class NDTPWHT: INotifyPropertyChanged
	{
		public event PropertyChangedEventHandler PropertyChanged;
		/// <summary>
		/// CallerMemberName makes the compiler pass the calling member's name, so a setter can call
		/// this without an argument. The null check skips raising the event when nobody has
		/// subscribed.
		/// </summary>
		public void OnPropertyChanged([CallerMemberName] string memberName = "")
		{
			if (PropertyChanged != null)
			{
				PropertyChanged(this, new PropertyChangedEventArgs(memberName));
			}
		}

        /// <summary>
        /// Links the result back to this record through ParentNDT before loading. When ResultDetail
        /// is null, nothing is parsed and the result keeps whatever NDTResult starts with.
        /// XElement.Parse throws on text that is not well-formed XML.
        /// </summary>
        public NDTResult GetNDTResult() {
            NDTResult result = new NDTResult();
            
            result.ParentNDT = this;

            if (this.ResultDetail != null) {
                result.LoadComponnent(XElement.Parse(this.ResultDetail));
            }

            return result;
        }

        //Read only property for report generation
        public string NDTDefect {
            get { 
                NDTResult result = this.GetNDTResult();
                String defect = string.Empty;

                foreach (NDTDetail detail in result.NDTList)
                {
                    // Each detail adds "Name:Begin~End/". For example, details crack 1–3 and pore
                    // 5–6 give "crack:1~3/pore:5~6/", ending with a slash. No details give an
                    // empty string.
                    defect = defect + detail.DefectName + ":" + detail.BeginSegment.ToString() + "~" + detail.EndSegment.ToString() + "/";                    
                }

                return defect;
            }
        }
        public IList<NDTDetail> NDTDetailList
        {
            get
            {
                // This getter and the two after it each parse ResultDetail again on every read.
                NDTResult result = this.GetNDTResult();
                return result.NDTList;
            }
        }
        public IList<PWHTDetail> PWHTList
        {
            get
            {
                NDTResult result = this.GetNDTResult();
                return result.PWHTList;
            }
        }
        public IList<HardnessDetail> HardnessList
        {
            get
            {
                NDTResult result = this.GetNDTResult();
                return result.HardnessList;
            }
        }
        //End of read only property


		[Required]
		public int NDTID { get; set; } // NDTID (Primary key)

		[Required]
		public int JointID { get; set; } // JointID

		[Required]
		public int RequestID { get; set; } // RequestID

		[Required]
		public bool Additional { get; set; } // Additional

		public int? ReportID { get; set; } // ReportID

		public byte? ResultID { get; set; } // ResultID

		[MaxLength(100)]
		public string ReportRemark { get; set; } // ReportRemark

		public DateTime? DataEntryDate { get; set; } // DataEntryDate

		[MaxLength(50)]
		public string RTNo { get; set; } // RTNo

		/// <summary>
		/// use NDTResult for control
		/// </summary>
		public string ResultDetail { get; set; } // ResultDetail

		/// <summary>
		/// just delete when there's error, instead of delete from database
		/// </summary>
		[Required]
		public bool DeactiveRecord { get; set; } // DeactiveRecord

		public virtual Result Result { get; set; } // FK_NDTPWHT_Result

		public virtual Report Report { get; set; } // FK_NDTPWHT_Report

		public virtual Report Request { get; set; } // FK_NDTPWHT_Request

		public virtual JointHistory JointHistory { get; set; } // FK_NDTPWHT_Joint

		public virtual WeldingRepair WeldingRepair { get; set; } // FK_WeldingRepair_NDTPWHT

		public NDTPWHT()
		{
		}
	}
}
