/*
 * Checks two parts of the core joint model without a database. The first test builds a
 * JointHistory in memory and follows how FrontState moves as reports, results and repairs are set
 * on it. The second checks how the XmlSerializer reads lists of NDT, PWHT and hardness details.
 * Accept and Request build the in-memory Result and NDT objects the stage test feeds in. Details
 * is a small holder type that the serializer fills from hand-written XML.
 */
using CMS.Core;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Serialization;
using Xunit;

namespace Wpf.Tests
{
    /// <summary>
    /// Filing a report on a joint (JointHistoryView's Report button, CMSDBEntities.ReportJointHistory)
    /// writes it only when the joint's FrontState is the stage the report is for.
    /// </summary>
    public class JointStateTests
    {
        /// <summary>
        /// Expression-bodied, so each use makes a new Result; only its Name is set, and the stages
        /// below tell results apart by that name.
        /// </summary>
        private static Result Accept => new Result { Name = "Accept" };

        /// <summary>
        /// An NDT request with no report yet, which keeps it open.
        /// </summary>
        private static NDTPWHT Request(string type) =>
            new NDTPWHT { Request = new Report { ReportType = new ReportType { Name = type } } };

        [Fact]
        public void FrontState_FollowsTheJointThroughItsStages()
        {
            var joint = new JointHistory();
            // A new joint with no fitup report starts at Fitup.
            Assert.Equal(JointState.Fitup, joint.FrontState);

            joint.FitupReportID = 1;
            Assert.Equal(JointState.FitupWaiting, joint.FrontState);
            joint.FitupResult = new Result { Name = "Reject" };
            // A rejected fitup does not move the joint on; only an accepted one does.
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
            // With a report and a Repair result but no WeldingRepair attached, the joint asks for
            // a repair; attaching one returns it to Ready.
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
            // The repaired RT stays settled; the new cut-out, having no repair, puts the joint at
            // FitupCutOut.
            Assert.Equal(JointState.FitupCutOut, joint.FrontState);
        }

        /// <summary>
        /// Public fields, so the XmlSerializer reads each list from the element of the same name,
        /// with items named after their type.
        /// </summary>
        public class Details
        {
            public List<NDTDetail> NDT;
            public List<PWHTDetail> PWHT;
            public List<HardnessDetail> Hardness;
            /// <summary>
            /// Read after the lists, it checks that reading each item leaves the reader at the next
            /// element.
            /// </summary>
            public int After;
        }

        [Fact]
        public void Details_ReadAsListItemsByTheXmlSerializer()
        {
            // Each item as its WriteXml writes it, inside the serializer's wrapper element.
            Func<string, string, string> item = (name, attributes) => $"<{name}><{name} {attributes} /></{name}>";
            string xml = "<Details><NDT>"
                + item("NDTDetail", "DefectNumber='1' DefectName='A' BeginSegment='1' EndSegment='2' GuiltyWelder1='0' GuiltyWelder2='0'")
                + item("NDTDetail", "DefectNumber='2' DefectName='B' BeginSegment='3' EndSegment='4' GuiltyWelder1='0' GuiltyWelder2='0'")
                + "</NDT><PWHT>"
                + item("PWHTDetail", $"RecorderNumber='1' ChartPaint='A' StartTime='{DateTime.Today}' HeatingRate='1' HoldTime='2' CoolingRate='3'")
                + item("PWHTDetail", $"RecorderNumber='2' ChartPaint='B' StartTime='{DateTime.Today}' HeatingRate='1' HoldTime='2' CoolingRate='3'")
                + "</PWHT><Hardness>"
                + item("HardnessDetail", "HardnessNumber='1' Weld='1' Has='2' Base='3'")
                + item("HardnessDetail", "HardnessNumber='2' Weld='1' Has='2' Base='3'")
                + "</Hardness><After>5</After></Details>";

            var details = (Details)new XmlSerializer(typeof(Details)).Deserialize(new StringReader(xml));

            Assert.Equal(new[] { 1, 2 }, details.NDT.Select(d => d.DefectNumber));
            Assert.Equal(new[] { 1, 2 }, details.PWHT.Select(d => d.RecorderNumber));
            Assert.Equal(new[] { 1, 2 }, details.Hardness.Select(d => d.HardnessNumber));
            Assert.Equal(5, details.After);
        }
    }
}
