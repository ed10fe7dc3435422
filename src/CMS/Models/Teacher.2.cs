/*
 * Teacher model whose data annotation attributes supply MVC display labels and validation rules
 * for name, father name, address and phone number.
 */
using System.ComponentModel.DataAnnotations;
using System.Web;

namespace cms.Models
{
    public class Teacher
    {
        public string Id { get; set; }
        [Display(Name = "Name")]
        [Required(ErrorMessage = "The name field is required")]
        [StringLength(40, ErrorMessage = "Name Length must not be greater than 20")]
        public string name { get; set; }

        [Display(Name = "Father Name")]
        [StringLength(40, ErrorMessage = "Father Name Length must not be greater than 20")]
        [Required(ErrorMessage = "The fname field is required")]
        public string fname { get; set; }

        /// <summary>
        /// Without attributes, cnic is neither required nor length-checked and shows under its
        /// property name.
        /// </summary>
        public string cnic { get; set; }

        [Display(Name = "Address")]
        [StringLength(40, ErrorMessage = "Adress Length must not be greater than 40")]
        [Required(ErrorMessage = "The address field is required")]
        public string address { get; set; }

        /// <summary>
        /// Phone number is a string capped at 20 characters, so leading zeros and symbols are kept
        /// as typed.
        /// </summary>
        [Display(Name = "Phone No")]
        [StringLength(20, ErrorMessage = "Phone No Length must not be greater than 20")]
        [Required(ErrorMessage = "The phoneNo field is required")]
        public string phoneNo { get; set; }
        public string email { get; set; }
    }
}
