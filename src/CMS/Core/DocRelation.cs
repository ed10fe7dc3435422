/*
 * Links two documents through the keys Doc1ID and Doc2ID. The navigation properties Doc1 and Doc2
 * resolve those keys to the documents themselves.
 */
namespace CMS.Core
{
    using System;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;

    /// <summary>
    /// Describes a relation and dependency between two documents
    /// </summary>
    public class DocRelation
    {
        [Required]
        public int DocRelationID { get; set; }       
        [Required]
        public int Doc1ID { get; set; }        
        [Required]
        public int Doc2ID { get; set; }
        /// <summary>
        /// Nullable, so a relation may be stored without an entry date.
        /// </summary>
        public DateTime? DataEntryDate { get; set; }

        public virtual Document Doc1 { get; set; }
        public virtual Document Doc2 { get; set; }
    }
}
