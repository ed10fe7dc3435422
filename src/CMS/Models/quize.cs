/*
 * Quiz result entity, keyed by quizId as configured in Database1Entities6.
 */
namespace cms.Models
{
    public partial class quize
    {
        public string name { get; set; }
        public int quizId { get; set; }
        public int totalMarks { get; set; }
        public int marksObtained { get; set; }
    }
}
