/*
 * Entity holding a roll number, subject, class, marks and activity, all as text.
 */
using System.Web;

namespace cms.Models
{
    public class CompleteMark
    {
         public int ID { get; set; }

         public string rolNo { get; set; }

         public string subject { get; set; }

         public string claass { get; set; }

         public string marks { get; set; }
       
         public string activity { get; set; }

         
    }
}
