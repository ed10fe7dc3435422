/*
 * Names one entry within a category: an ID, a required name of up to 20 characters, a category
 * number and an optional description of up to 400 characters.
 */
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class NameCategory
    {
        [Required]
        public int ID { get; set; }
        [Required,MaxLength(20)]
        public string Name { get; set; }
        [Required]
        public int Category { get; set; }
        [MaxLength(400)]
        public string Description { get; set; }
    }
}
