/*
 * Attendance row entity; Id is its key by naming convention, and date is stored as text.
 */
namespace cms.Models
{
    public partial class attendance
    {
        public int Id { get; set; }
        public string name { get; set; }
        public string status { get; set; }
        public string date { get; set; }
    }
}
