/*
 * Entity for one mark row per roll number and subject. The result page reads grade, while marks
 * and totals stay as text.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;
using System.Web;

namespace cms.Models
{
    public class Mark
    {
        public int ID { get; set; }

        public string rolNo { get; set; }
        public string subject { get; set; }

        public string claass { get; set; }

        public string marks { get; set; }

        public string activity { get; set; }

        public string  totalmarks { get; set; }

        public string grade { get; set; }
    }
}
