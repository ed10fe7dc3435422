using CMS.Core;
using Xunit;

namespace Wpf.Tests
{
    /// <summary>
    /// Filing a report on a joint (JointHistoryView's Report button, CMSDBEntities.ReportJointHistory)
    /// writes it only when the joint's FrontState is the stage the report is for.
    /// </summary>
    public class JointStateTests
    {
        private static Result Accept => new Result { Name = "Accept" };

        private static NDTPWHT Request(string type) =>
            new NDTPWHT { Request = new Report { ReportType = new ReportType { Name = type } } };

        [Fact]
        public void FrontState_FollowsTheJointThroughItsStages()
        {
            var joint = new JointHistory();
            Assert.Equal(JointState.Fitup, joint.FrontState);

            joint.FitupReportID = 1;
            Assert.Equal(JointState.FitupWaiting, joint.FrontState);
            joint.FitupResult = new Result { Name = "Reject" };
            Assert.Equal(JointState.FitupWaiting, joint.FrontState);
            joint.FitupResult = Accept;
            Assert.Equal(JointState.Weld, joint.FrontState);

            joint.WeldReportID = 2;
            Assert.Equal(JointState.WeldWaiting, joint.FrontState);
            joint.WeldResult = Accept;
            Assert.Equal(JointState.Ready, joint.FrontState);

            // An open RT request waits for its report; a rejected one without a repair asks for
            // a welding repair.
            NDTPWHT rt = Request("RTRequest");
            joint.NDTPWHTs.Add(rt);
            Assert.Equal(JointState.RT, joint.FrontState);
            rt.ReportID = 3;
            rt.Result = new Result { Name = "Repair" };
            Assert.Equal(JointState.WeldingRepair, joint.FrontState);
            rt.WeldingRepair = new WeldingRepair();
            Assert.Equal(JointState.Ready, joint.FrontState);

            // A cut-out asks for a new fitup until its repair has one, then for a new weld.
            NDTPWHT cut = Request("RTRequest");
            cut.ReportID = 4;
            cut.Result = new Result { Name = "CutOut" };
            joint.NDTPWHTs.Add(cut);
            Assert.Equal(JointState.FitupCutOut, joint.FrontState);
        }
    }
}
