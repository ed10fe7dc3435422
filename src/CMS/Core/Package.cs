/*
 * Describes one joint as flat stored fields plus read-only values derived from them. When
 * AutoFitMTO is true, joint type, size and the RT, PT and PWHT flags come from the first or second
 * item columns, chosen by ReverseConnection; otherwise they come from the custom columns. The last
 * fitup and weld number and date switch to the repair columns according to RTResult. Nothing is
 * cached, so editing a stored field changes the derived values at once.
 */
using System;
using System.ComponentModel.DataAnnotations;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace CMS.Core
{
    public class Package
    {
        /// <summary>
        /// These derived properties have no setter or backing field; each read reruns its Get
        /// method over the current field values.
        /// </summary>
        public string JointName => GetJointName();

        public string JointType => GetJointType();

        public bool RTAllowed => GetRTAllowed();

        public bool PTAllowed => GetPTAllowed();

        public bool PWHTAllowed => GetPWHTAllowed();

        public double Size => GetSize();

        public int? LastFitup => GetLastFitup();

        public DateTime? LastFitupDate => GetLastFitupDate();

        public int? LastWeld => GetLastWeld();

        public DateTime? LastWeldDate => GetLastWeldDate();

        /// <summary>
        /// Passes the stored defect text to CMSDBEntities.NDTDefectsMethod on every read and
        /// returns whatever that method returns.
        /// </summary>
        public string RTDefects => CMSDBEntities.NDTDefectsMethod(LastRTDoneRTDefect);

        /// <summary>
        /// Required and MaxLength are declarations only. The setters accept any value, so the
        /// limits bind only where something validates against these attributes.
        /// </summary>
        [Required]
        [MaxLength(50)]
        public string IsoNo { get; set; }

        [Required]
        public int JointNo { get; set; }

        [MaxLength(50)]
        public string JointSuffix { get; set; }

        [MaxLength(50)]
        public string CustomJType { get; set; }

        [Required()]
        [MaxLength(50)]
        public string JType1 { get; set; }

        [Required()]
        [MaxLength(50)]
        public string JType2 { get; set; }

        public int? SupportID { get; set; }
        public int? Sheet { get; set; }
        public int? TPID { get; set; }

        [MaxLength(50)]
        public string TestPackageNo { get; set; }
        public int? QCPriority { get; set; }
        public double? InchMeter { get; set; }
        public int? FitupNumber { get; set; }
        public DateTime? FitupDate { get; set; }
        public int? WeldNumber { get; set; }
        public DateTime? WeldDate { get; set; }
        public bool? ReverseConnection { get; set; }
        public int? PWHTRequestNumber { get; set; }
        public DateTime? PWHTRequestDate { get; set; }
        public int? PWHTReportNumber { get; set; }
        public DateTime? PWHTReportDate { get; set; }
        public int? PTRequestNumber { get; set; }
        public DateTime? PTRequestDate { get; set; }
        public int? PTReportNumber { get; set; }
        public DateTime? PTReportDate { get; set; }
        public int? RTRequestNumber { get; set; }
        public DateTime? RTRequestDate { get; set; }
        public int? RTReportNumber { get; set; }
        public DateTime? RTReportDate { get; set; }

        [MaxLength(50)]
        public string RTResult { get; set; }
        public int? FitupReapirNumber { get; set; }
        public DateTime? FitupRepairDate { get; set; }
        public int? WeldRepairNumber { get; set; }
        public DateTime? WeldRepairDate { get; set; }
        /// <summary>
        /// Being byte?, each percent field holds null or a whole number from 0 to 255.
        /// </summary>
        public byte? RTSWPrecent { get; set; }
        public byte? PTPrecent { get; set; }
        public byte? RTBWPrecent { get; set; }
        public bool? CustomJointTypePWHT { get; set; }
        public bool? CustomJointTypeRT { get; set; }
        public bool? CustomJointTypePT { get; set; }
        public bool? Item2Joint1PWHT { get; set; }
        public bool? Item2Joint1RT { get; set; }
        public bool? Item2Joint1PT { get; set; }
        public bool? Item2Joint2PWHT { get; set; }
        public bool? Item2Joint2RT { get; set; }
        public bool? Item2Joint2PT { get; set; }

        [Required()]
        public double Size1 { get; set; }


        [Required()]
        public double Size2 { get; set; }

        [MaxLength(50)]
        public string LastRTNo { get; set; }

        [MaxLength(100)]
        public string RTRemark { get; set; }
        public string LastRTDoneRTDefect { get; set; }

        [MaxLength(100)]
        public string LastRTDoneReportRemark { get; set; }
        public double? CustomSize { get; set; }

        [MaxLength(10)]
        public string CustomSch { get; set; }
        public double? CustomThk { get; set; }
        public bool? AutoFitMTO { get; set; }

        [MaxLength(100)]
        public string DeleteRemark { get; set; }
        public DateTime? LastCleaning { get; set; }
        public DateTime? LastDrying { get; set; }
        public DateTime? LastLineCheck { get; set; }
        public DateTime? LastRinstatement { get; set; }
        public DateTime? LastTest { get; set; }
        public DateTime? LastFlushing { get; set; }
        public int? UnitNumber { get; set; }
        public int? UTRequestNumber { get; set; }
        public DateTime? UTRequestDate { get; set; }
        public int? UTReportNumber { get; set; }
        public DateTime? UTReportDate { get; set; }

        [MaxLength(50)]
        public string UTResult { get; set; }
        public int? FitupUTReapirNumber { get; set; }
        public DateTime? FitupUTReapirDate { get; set; }
        public int? WeldUTRepairNumber { get; set; }
        public DateTime? WeldUTReapirDate { get; set; }

        [MaxLength(50)]
        public string LastUTNo { get; set; }

        [MaxLength(100)]
        public string UTRemark { get; set; }
        public string LastUTDoneUTDefect { get; set; }

        [MaxLength(100)]
        public string LastUTDoneReportRemark { get; set; }
        public double? CalcSize { get; set; }

        [MaxLength(20)]
        public string UnitName { get; set; }


        /// <summary>
        /// For example, SupportID 7, JointNo 12 and JointSuffix "B" give "SW-12-B", while SupportID
        /// null and JointSuffix "" give "12".
        /// </summary>
        private string GetJointName()
        {
            string Result = string.Empty;
            if (this.SupportID != null)
            {
                Result += "SW-";
            }
            Result += JointNo;
            // A null or empty suffix is left out, so the name never ends in a dash.
            if (!(this.JointSuffix == null) & !(this.JointSuffix == string.Empty))
            {
                Result += "-" + this.JointSuffix;
            }
            return Result;
        }
        /// <summary>
        /// A null AutoFitMTO counts as false and a null ReverseConnection as not reversed, since
        /// both are compared against true. For example, AutoFitMTO true with ReverseConnection null
        /// returns JType1, and AutoFitMTO null returns CustomJType whatever ReverseConnection
        /// holds.
        /// </summary>
        private string GetJointType()
        {
            if (AutoFitMTO == true)
            {
                if (ReverseConnection != true)
                {
                    return JType1;
                }
                else
                {
                    return JType2;
                }
            }
            else
            {
                return CustomJType;
            }
        }

        /// <summary>
        /// Uses the same column choice as GetJointType. A null in the chosen column yields false,
        /// so RT counts as allowed only when that column is explicitly true.
        /// </summary>
        private bool GetRTAllowed()
        {
            if (AutoFitMTO == true)
            {
                if (ReverseConnection != true)
                {
                    return this.Item2Joint1RT == true;
                }
                else
                {
                    return this.Item2Joint2RT == true;
                }
            }
            else
            {
                return this.CustomJointTypeRT == true;
            }
        }

        /// <summary>
        /// Same column choice and null handling as GetRTAllowed, over the PT columns.
        /// </summary>
        private bool GetPTAllowed()
        {
            if (AutoFitMTO == true)
            {
                if (ReverseConnection != true)
                {
                    return this.Item2Joint1PT == true;
                }
                else
                {
                    return this.Item2Joint2PT == true;
                }
            }
            else
            {
                return this.CustomJointTypePT == true;
            }
        }

        /// <summary>
        /// Same column choice and null handling as GetRTAllowed, over the PWHT columns.
        /// </summary>
        private bool GetPWHTAllowed()
        {
            if (AutoFitMTO == true)
            {
                if (ReverseConnection != true)
                {
                    return this.Item2Joint1PWHT == true;
                }
                else
                {
                    return this.Item2Joint2PWHT == true;
                }
            }
            else
            {
                return this.CustomJointTypePWHT == true;
            }
        }

        /// <summary>
        /// Size1 and Size2 are non-nullable, but CustomSize may be null, and then the result is 0.
        /// A size of 0 can therefore mean a stored zero or no custom size at all.
        /// </summary>
        private double GetSize()
        {
            if (AutoFitMTO == true)
            {
                if (ReverseConnection != true)
                {
                    return Size1;
                }
                else
                {
                    return Size2;
                }
            }
            else
            {
                if (CustomSize != null)
                {
                    return CustomSize.Value;
                }
                else
                {
                    return 0;
                }
            }
        }
        /// <summary>
        /// Only an RTResult exactly equal to "Cut" (case-sensitive) selects the repair fitup. Any
        /// other value, including null or "Rep", keeps FitupNumber. GetLastFitupDate applies the
        /// same test.
        /// </summary>
        private int? GetLastFitup()
        {
            if (this.RTResult == "Cut")
            {
                return FitupReapirNumber;
            }
            else
            {
                return FitupNumber;
            }
        }
        private DateTime? GetLastFitupDate()
        {
            if (this.RTResult == "Cut")
            {
                return FitupRepairDate;
            }
            else
            {
                return FitupDate;
            }
        }

        /// <summary>
        /// Welds switch to the repair columns for both "Cut" and "Rep". For example, RTResult "Rep"
        /// gives LastFitup = FitupNumber but LastWeld = WeldRepairNumber. The UT result fields take
        /// no part in either choice.
        /// </summary>
        private int? GetLastWeld()
        {
            if (this.RTResult == "Cut" | this.RTResult == "Rep")
            {
                return WeldRepairNumber;
            }
            else
            {
                return WeldNumber;
            }
        }
        /// <summary>
        /// This test must stay identical to GetLastWeld's, so that the number and date come from
        /// the same column pair.
        /// </summary>
        private DateTime? GetLastWeldDate()
        {
            if (this.RTResult == "Cut" | this.RTResult == "Rep")
            {
                return WeldRepairDate;
            }
            else
            {
                return WeldDate;
            }
        }
    }
}
