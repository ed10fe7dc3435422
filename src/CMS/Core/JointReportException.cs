/*
 * An exception whose Data holds a joint history under "Joint" and a report under "report", matched
 * by that exact casing; no message is set.
 */
using System;

namespace CMS.Core
{
    public class JointReportException : Exception
    {
        public JointReportException(JointHistory jointparam,Report reportparam)
        {
            Data.Add("Joint", jointparam);
            Data.Add("report", reportparam);
        }
    }
}
