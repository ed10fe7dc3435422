/*
 * Describes a paint by name, color and optional remark, capped at 20, 20 and 50 characters, and
 * gathers the paintings that used it.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Paint
    {
        public Paint()
        {
            // The set starts empty, so paintings can be added to a new paint at once.
            this.Paintings = new HashSet<Painting>();
        }
        [Required]
        public int PaintID { get; set; }
        [Required,MaxLength(20)]
        public string Name { get; set; }
        [Required,MaxLength(20)]
        public string Color { get; set; }
        [MaxLength(50)]
        public string Remark { get; set; }

        public virtual ICollection<Painting> Paintings { get; set; }
    }
}
