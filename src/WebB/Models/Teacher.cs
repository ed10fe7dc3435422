namespace cms.Models
{
    // Web app B's teacher (Database1Entities6.Teachers): the members its controllers use.
    public partial class Teacher
    {
        public string name { get; set; }
        public string password { get; set; }
    }
}
