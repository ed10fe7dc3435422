/*
 * Holds one joint's data for fit-up and weld reporting: its identity, the data for each of its two
 * sides (type, size, schedule, thickness, heat, item, WPS), report links and results. The computed
 * members choose between side 1, side 2 and custom values, and all but WPS use the same AutoFitMTO
 * and ReverseConnection test. ToString builds the display name that JointName exposes. Nothing is
 * computed when a property is set, so each getter reflects the current property values. Length and
 * presence limits come only from the MaxLength and Required attributes.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class JointReportSource
    {
        [MaxLength(50)]
        [Required]
        public string IsoNo { get; set; }
        [Required]
        public int JointNo { get; set; }
        [MaxLength(50)]
        public string JointSuffix { get; set; }
        [MaxLength(50)]
        public string CustomJType { get; set; }
        [MaxLength(50)]
        [Required]
        public string JType1 { get; set; }
        [MaxLength(50)]
        [Required]
        public string JType2 { get; set; }
        /// <summary>
        /// Evaluated on each read, so it follows any change to SupportID, SupportPunchB, JointNo or
        /// JointSuffix; ToString gives the formats.
        /// </summary>
        public string JointName => ToString();
        [Required]
        public double Size1 { get; set; }
        [Required]
        public double Size2 { get; set; }
        public string JointType
        {
            get
            {
                // AutoFitMTO must be exactly true for the side values to be used, so null counts
                // as false and the custom type is returned, which may itself be null. A
                // ReverseConnection of null or false selects side 1; for example, AutoFitMTO true
                // with ReverseConnection null gives JType1.
                if (AutoFitMTO == true && ReverseConnection != true)
                    return JType1;
                else if (AutoFitMTO == true && ReverseConnection == true)
                    return JType2;
                else
                    return CustomJType;
            }
        }
        public double Size
        {
            get
            {
                // Uses the same selection as JointType, but when neither side applies and
                // CustomSize is null the result is 0, so callers cannot tell a missing size from a
                // real zero.
                if (AutoFitMTO == true && ReverseConnection != true)
                    return Size1;
                else if (AutoFitMTO == true && ReverseConnection == true)
                    return Size2;
                else if (CustomSize!=null)
                    return (double)CustomSize;
                else
                    return 0;
            }
        }
        [MaxLength(50)]
        public string HeatNo1 { get; set; }
        [MaxLength(50)]
        public string HeatNo2 { get; set; }
        [MaxLength(50)]
        [Required]
        public string Item1Code { get; set; }
        [MaxLength(50)]
        [Required]
        public string Item2Code { get; set; }
        public int? SupportID { get; set; }
        [MaxLength(11)]
        public string SheetAs { get; set; }
        [MaxLength(50)]
        public string Rev { get; set; }
        [MaxLength(50)]
        public string Spool { get; set; }
        public bool? Shop { get; set; }
        public bool? ReverseConnection { get; set; }
        [MaxLength(50)]
        public string SupportName { get; set; }
        public bool? Production { get; set; }
        [MaxLength(50)]
        public string ClassNo { get; set; }
        [MaxLength(151)]
        public string Remark { get; set; }
        [Required]
        public byte WPS1 { get; set; }
        [Required]
        public byte WPS2 { get; set; }
        public byte? CustomWPS { get; set; }
        public byte? WPS
        {
            get
            {
                // CustomWPS wins whenever it is set, even when AutoFitMTO is true. Otherwise the
                // side follows ReverseConnection alone, without checking AutoFitMTO; for example,
                // CustomWPS null with ReverseConnection true gives WPS2.
                if (CustomWPS != null)
                    return CustomWPS;
                else
                    return (ReverseConnection != true) ? WPS1 : WPS2;
            }
        }
        public bool? PunchB { get; set; }
        [MaxLength(50)]
        public string Item1Type { get; set; }
        [MaxLength(50)]
        public string Item2Type { get; set; }
        public int? FitupReportID { get; set; }
        public int? WeldReportID { get; set; }
        [MaxLength(10)]
        [Required]
        public string FitupCon { get; set; }
        [MaxLength(50)]
        [Required]
        public string FitupReportType { get; set; }
        [Required]
        public int FitupNumber { get; set; }
        [MaxLength(10)]
        public string WeldCon { get; set; }
        [MaxLength(50)]
        public string WeldReportType { get; set; }
        public int? WeldNumber { get; set; }
        [Required]
        public DateTime FitupDate { get; set; }
        public DateTime? WeldDate { get; set; }
        [MaxLength(50)]
        public string FitupResult { get; set; }
        [MaxLength(50)]
        public string WeldResult { get; set; }
        [MaxLength(50)]
        public string TW { get; set; }
        [MaxLength(50)]
        public string GT1 { get; set; }
        [MaxLength(50)]
        public string GT2 { get; set; }
        [MaxLength(50)]
        public string SM1 { get; set; }
        [MaxLength(50)]
        public string SM2 { get; set; }
        public string RTDetail { get; set; }
        /// <summary>
        /// Recomputed on each read by passing RTDetail to CMSDBEntities.NDTDefectsMethod; it is not
        /// stored on the object.
        /// </summary>
        public string RTDefects => CMSDBEntities.NDTDefectsMethod(RTDetail);
        public int? UnitNumber { get; set; }
        public byte? RTBW { get; set; }
        public byte? RTSW { get; set; }
        public bool? SupportPunchB { get; set; }
        [MaxLength(50)]
        public string Material { get; set; }
        [Required]
        public int JointID { get; set; }
        /// <summary>
        /// CustomSize, CustomSch and CustomThk are the fallbacks that Size, SchAuto and ThkAuto
        /// return when AutoFitMTO is not true.
        /// </summary>
        public double? CustomSize { get; set; }
        [MaxLength(10)]
        public string CustomSch { get; set; }
        public double? CustomThk { get; set; }
        /// <summary>
        /// Nullable, and only the value true switches Size, JointType, SchAuto and ThkAuto to the
        /// side 1 or side 2 data.
        /// </summary>
        public bool? AutoFitMTO { get; set; }
        public double? Thk2 { get; set; }
        [MaxLength(50)]
        public string Sch2 { get; set; }
        [MaxLength(100)]
        public string DeleteRemark { get; set; }
        [Required]
        public int CuRp { get; set; }
        [Required]
        public double Thk1 { get; set; }
        [MaxLength(50)]
        [Required]
        public string Sch1 { get; set; }

        public string SchAuto
        {
            get
            {
                // Applies the same three-way choice as JointType to the schedule; when reversed,
                // Sch2 is returned as it is, even if null.
                if (AutoFitMTO == true && ReverseConnection != true)
                    return Sch1;
                else if (AutoFitMTO == true && ReverseConnection == true)
                    return Sch2;
                else
                    return CustomSch;

            }
        }
        public double ThkAuto
        {
            get
            {
                if (AutoFitMTO == true && ReverseConnection != true)
                    return Thk1;
                else if (AutoFitMTO == true && ReverseConnection == true)
                {
                    // Side 2 thickness is nullable, so when the joint is reversed and Thk2 is
                    // null, control falls through to CustomThk and then to 0. For example,
                    // AutoFitMTO true, ReverseConnection true, Thk2 null and CustomThk 6.35 gives
                    // 6.35.
                    if (Thk2 != null)
                        return (double)Thk2;
                }
                if (CustomThk != null)
                    return (double)CustomThk;
                else
                    return 0;
            }
        }
        public override string ToString()
        {
            // Joints with a support get the prefix S- when SupportPunchB is true and SW-
            // otherwise, including when it is null. A null or empty suffix is left off. For
            // example, JointNo 12 with suffix A gives S-12-A, SW-12-A or 12-A, and with an empty
            // suffix gives S-12, SW-12 or 12.
            if (SupportID != null)
                if (SupportPunchB == true)
                    if (JointSuffix != null && JointSuffix != string.Empty)
                        return "S-" + JointNo.ToString() + "-" + JointSuffix;
                    else
                        return "S-" + JointNo;
                else
                    if (JointSuffix != null && JointSuffix != string.Empty)
                    return "SW-" + JointNo.ToString() + "-" + JointSuffix;
                else
                    return "SW-" + JointNo;
            else
                if (JointSuffix != null && JointSuffix != string.Empty)
                return JointNo + "-" + JointSuffix;
            else
                return JointNo.ToString();
        }
    }
}
