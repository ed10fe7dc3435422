/*
 * Entity for a controlled document: its number, local folder, contractor, department and its
 * revisions.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Runtime.CompilerServices;

namespace CMS.Core {
    /// <summary>
    /// A controlled document (table BaseDocument); its revisions are the Documents.
    /// </summary>
    public class BaseDocument : INotifyPropertyChanged {
        public BaseDocument() {
            // Documents starts empty, so revisions can be added to a new document without a null
            // check.
            this.Documents = new HashSet<Document>();
        }

        [Key, Required]
        public int BaseDocID { get; set; }
        [MaxLength(100)]
        public string DocNo { get; set; }
        /// <summary>
        /// Local folder of the document's files.
        /// </summary>
        public string DocPath { get; set; }
        public int? ContractorID { get; set; }
        /// <summary>
        /// A byte, so department keys must fit in 0 to 255.
        /// </summary>
        public byte? DepartmentID { get; set; }
        public DateTime? DataEntryDate { get; set; }

        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// The auto-properties never call this, so a caller must raise it. Inside a member the name
        /// defaults to that member through CallerMemberName.
        /// </summary>
        public void OnPropertyChanged([CallerMemberName] string memberName = "") {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(memberName));
        }

        public virtual Contractor Contractor { get; set; }
        public virtual Department Department { get; set; }
        public virtual ICollection<Document> Documents { get; set; }

        public override string ToString() {
            // Bound lists show the document number, or nothing when DocNo is null.
            return DocNo;
        }
    }
}
