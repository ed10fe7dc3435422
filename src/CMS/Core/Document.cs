/*
 * Represents one revision of a base document, with its review results, dates, remarks and related
 * transmittals, isometrics, relations and tasks. Its display name, PDF path and file path are
 * built from the parent BaseDocument plus the revision. It raises PropertyChanged so a bound view
 * follows when a new DocFileManager is attached.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.IO;
using System.Runtime.CompilerServices;
using System.Threading;

namespace CMS.Core {
    public class Document : ISignable , INotifyPropertyChanged {
        public Document() {
            this.DocTransmitals = new HashSet<DocTransmital>();
            this.IsoMetrics = new HashSet<IsoMetric>();
            this.DocRelations = new HashSet<DocRelation>();
            this.DocRelations1 = new HashSet<DocRelation>();
            this.TaskWorks = new HashSet<TaskWork>();
        }

        [Key, Required]
        public int DocID { get; set; }

        [Required]
        public int BaseDocID { get; set; }

        [Required]
        public short Rev { get; set; }

        [MaxLength(50)]
        public string RevSufix { get; set; }

        public byte? Class { get; set; }

        [MaxLength(50)]
        public string RecieveTrans { get; set; }

        public DateTime? RecieveDate { get; set; }

        public byte? StatusID { get; set; }

        public byte? FEDesignerResultID { get; set; }

        public byte? FEDiciplineResultID { get; set; }

        public byte? EngManagerResultID { get; set; }

        public byte? CompanyResultId { get; set; }

        public bool? TimeImpact { get; set; }

        public bool? CostImpact { get; set; }

        public DateTime? FEDiciplineRecieveDate { get; set; }

        public DateTime? CompanySendDate { get; set; }

        public DateTime? CompanyRecieveDate { get; set; }

        [MaxLength(400)]
        public string FEDiciplineRemark { get; set; }

        [MaxLength(500)]
        public string CompanyRemark { get; set; }

        [MaxLength(500)]
        public string FEDesignerRemark { get; set; }

        public DateTime? DataEntryDate { get; set; }

        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// CallerMemberName fills memberName with the caller's name when no argument is passed;
        /// copying the handler to a local means an unsubscribe between the check and the call
        /// cannot leave it null.
        /// </summary>
        public void OnPropertyChanged([CallerMemberName] string memberName = "") {
            var handler = PropertyChanged;
            if(handler != null) {
                handler(this, new PropertyChangedEventArgs(memberName));
            }
        }


        public virtual BaseDocument BaseDocument { get; set; }
        public virtual ICollection<DocTransmital> DocTransmitals { get; set; }
        public virtual Result CompanyResult { get; set; }
        public virtual Result FEDesignerResult { get; set; }
        public virtual Result FEDiciplineResult { get; set; }
        public virtual Result EngManagerResult { get; set; }
        public virtual ICollection<IsoMetric> IsoMetrics { get; set; }
        public virtual ICollection<DocRelation> DocRelations { get; set; }
        public virtual ICollection<DocRelation> DocRelations1 { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
        /// <summary>
        /// Reads DocNo directly, so BaseDocument must be set. It joins with forward slashes and
        /// adds no dot, so Extension carries its own: PreAddress "/root", DocNo "P-100", Rev 2,
        /// Extension ".dwg" gives "/root/P-100/P-100-2.dwg".
        /// </summary>
        public FileInfo GetFileInfo(string PreAddress ,string Extension) => new FileInfo(PreAddress + "/" + this.BaseDocument.DocNo + "/" + this.ToString() + Extension);
        /// <summary>
        /// Gives DocNo, a hyphen, the revision, then an underscore and suffix when one is set:
        /// "P-100", 2, "A" gives "P-100-2_A"; a null or empty suffix gives "P-100-2".
        /// </summary>
        public override string ToString() {
            if(this.BaseDocument != null) {
                if(RevSufix != null && RevSufix != string.Empty) {
                    return $"{this.BaseDocument.DocNo}-{Rev.ToString()}_{RevSufix}";
                }
                else {
                    return $"{this.BaseDocument.DocNo}-{Rev.ToString()}";
                }
            }
            else
                return string.Empty;
        }
        /// <summary>
        /// Uses DocPath as the folder with a backslash, then the ToString name and ".pdf".
        /// </summary>
        public string PDFLink {
            get {
                if (this.BaseDocument != null) {
                    return $"{this.BaseDocument.DocPath}\\{this.ToString()}.pdf";
                }
                else
                    return string.Empty;
            }
        }
        public void Signature() {
        }
        public DocFileManager FileManager { get;private set; }
        /// <summary>
        /// Replaces any earlier FileManager with one bound to this document, source path, database
        /// context and operator name, then raises the notification so bindings see the new
        /// instance.
        /// </summary>
        public bool UpdateFileSeviceConnection(string LocalSource , CMSDBEntities DBEntities,CancellationToken Token,string OpratorName) {
            FileManager = new DocFileManager(this , LocalSource , DBEntities , OpratorName);
            OnPropertyChanged("FileManager");
            return true;
        }

    }
}
