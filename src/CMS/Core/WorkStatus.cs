/*
 * Carries per-unit totals as plain settable properties with no logic of their own. The Count
 * values are ints and the Sum values doubles, paired by fitup, weld, PT, PWHT, RT and UT, with
 * support variants for fitup and weld. AllJoint, AllSize, UnitNumber and UnitName sit alongside
 * them.
 */
namespace CMS.Core
{
    public class WorkStatus
    {
        public WorkStatus()
        {

        }

        public int AllJoint { get; set; }
        public int AllSize { get; set; }

        public int CountFitup { get; set; }

        public int CountFitupSupport { get; set; }

        public int CountPT { get; set; }

        public int CountPWHT { get; set; }

        public int CountRT { get; set; }

        public int CountUT { get; set; }

        public int CountWeld { get; set; }

        public int CountWeldSupport { get; set; }

        public double SumFitup { get; set; }

        public double SumFitupSupport { get; set; }

        public double SumPT { get; set; }

        public double SumPWHT { get; set; }

        public double SumRT { get; set; }

        public double SumUT { get; set; }

        public double SumWeld { get; set; }

        public double SumWeldSupport { get; set; }

        public int UnitNumber { get; set; }
        public string UnitName { get; set; }

        
    }
}
