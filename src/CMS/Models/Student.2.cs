/*
 * Student record keyed by a string Id, with name, father's name field, identity number, address,
 * phone and email as text.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;
using System.Web;

namespace cms.Models
{
    public class Student
    {
        public string Id { get; set; }

       
        /// <summary>
        /// Only name is validated here: it is required and limited to 40 characters.
        /// </summary>
        [StringLength(40, ErrorMessage = "Adress Length must not be greater than 40")]
        [Required(ErrorMessage = "The name field is required")]
        [Display(Name = "name")]
        public string name { get; set; }

        public string fname { get; set; }

        public string cnic { get; set; }

        public string address { get; set; }

        public string phoneNo { get; set; }

        public string email { get; set; }

      
        
    }
}
