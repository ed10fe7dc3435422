namespace cms.Models
{
    // Web app B's student (Database1Entities6.Students): the members its controllers use.
    public partial class Student
    {
        public string roll_no { get; set; }
        public string name { get; set; }
        public string password { get; set; }
    }
}
