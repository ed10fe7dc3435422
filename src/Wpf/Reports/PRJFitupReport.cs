using CMS.Core;
using System;
using System.Collections.Generic;
using System.Data.Entity;
using System.Linq;

namespace CMS.Reports
{
    /// <summary>
    /// The welder certificate of project PRJ (WelderView's Certificate button): the WQT reports of
    /// the welder whose WelderID ReportParameter holds, each with its welder and report.
    /// </summary>
    public class PRJFitupReport : Telerik.Reporting.Report
    {
        public PRJFitupReport()
        {
            ReportParameters.Add(new Telerik.Reporting.ReportParameter { Name = "ReportParameter" });
            DataSource = WelderRows();
        }

        // Read when the report reads its data, after the viewer has given ReportParameter its value.
        private IEnumerable<WQT> WelderRows()
        {
            int welderID = Convert.ToInt32(ReportParameters["ReportParameter"].Value);
            using (CMSDBEntities db = new CMSDBEntities())
            {
                foreach (WQT wqt in db.WQTs.Include(m => m.Welder).Include(m => m.Report).Where(m => m.WelderID == welderID).ToList())
                    yield return wqt;
            }
        }
    }
}
