/*
 * Mapped data classes for piping joints and their material items, bound to database tables and
 * columns by data-annotation attributes. JointHistory holds one joint's stored columns and
 * navigation references. Its computed properties pick geometry and WPS either from its ItemCode2
 * item or from its own custom columns. They also read the NDTPWHTs inspection entries to find the
 * latest result of each kind and the next workflow step (FrontState), which ReportAllowed then
 * checks against a report type. Project, JointType and MTO are the looked-up records, and MTO also
 * derives heat numbers and stock from its material movements. The computed getters need ItemCode2,
 * IsoMetric.ClassMat, NDTPWHTs and each entry's Request.ReportType to be loaded.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Windows;
using System.Xml.Serialization;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Runtime.CompilerServices;

namespace CMS.Core
{
    /// <summary>
    /// One joint row. Most computed properties are recomputed on every read, so each access reruns
    /// its LINQ queries over NDTPWHTs.
    /// </summary>
    [Table("JointHistory")]
    public class JointHistory : INotifyPropertyChanged
    {
        #region click change
        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// CallerMemberName fills memberName with the calling property's name. Copying the event to
        /// a local means a handler removed between the null check and the call is not invoked on a
        /// null delegate.
        /// </summary>
        public void OnPropertyChanged([CallerMemberName] string memberName = "")
        {
            PropertyChangedEventHandler handler = this.PropertyChanged;
            if (handler != null)
                handler(this, new PropertyChangedEventArgs(memberName));
        }

        #endregion
        /// <summary>
        /// Builds a new collection on every read, holding the WeldingRepair of each inspection
        /// entry that has one, in NDTPWHTs order. Adding to or removing from the returned
        /// collection changes nothing on the joint.
        /// </summary>
        public ObservableCollection<WeldingRepair> WeldingRepairs
        {
            get
            {
                ObservableCollection<WeldingRepair> result = new ObservableCollection<WeldingRepair>();
                foreach (var NDTPWHT in NDTPWHTs)
                {
                    if (NDTPWHT.WeldingRepair != null)
                    {
                        result.Add(NDTPWHT.WeldingRepair);
                    }
                }

                return result;
            }
        }

        /// <summary>
        /// With AutoFitMTO the type comes from ItemCode2: JointType2 when ReverseConnection is
        /// true, otherwise JointType1. Without it, CustomJointType is used, or a fresh unsaved
        /// JointType named "emp" when that is null. The setter always writes CustomJointType, so in
        /// auto mode a set value is not returned until AutoFitMTO becomes false.
        /// </summary>
        public JointType JointTypeAuto
        {
            get
            {
                if (AutoFitMTO)
                    return ReverseConnection ? ItemCode2.JointType2 : ItemCode2.JointType1;
                else
                    return CustomJointType ?? new JointType { Name = "emp" };
            }

            set
            {
                CustomJointType = value;
            }
        }

        /// <summary>
        /// Same selection as JointTypeAuto: Sch2 or Sch1 of ItemCode2 in auto mode, otherwise
        /// CustomSch, which may be null.
        /// </summary>
        [Column("CustomSch")]
        public string JointSchAuto
        {
            get
            {
                if (AutoFitMTO)
                {
                    return ReverseConnection ? ItemCode2.Sch2 : ItemCode2.Sch1;
                }
                else
                {
                    return CustomSch;
                }
            }


            set
            {
                CustomSch = value;
            }
        }
        /// <summary>
        /// Auto mode, not reversed, gives Thk1. Reversed gives Thk2 only when it has a value;
        /// otherwise it falls through to CustomThk and then 0. Example: AutoFitMTO true,
        /// ReverseConnection true, Thk2 null, CustomThk 8.2 gives 8.2. PWHTNeed compares this value
        /// against its thickness limits.
        /// </summary>
        public double JointThkAuto
        {
            get
            {
                if (AutoFitMTO)
                {
                    if (!ReverseConnection)
                    {
                        return ItemCode2.Thk1;
                    }
                    else if (ItemCode2.Thk2.HasValue)
                    {
                        return ItemCode2.Thk2.Value;

                    }
                }
                return CustomThk ?? 0;
            }


            set
            {
                CustomThk = value;
            }
        }
        /// <summary>
        /// Size2 when reversed, else Size1, in auto mode; otherwise CustomSize or 0 when unset.
        /// </summary>
        [Column("CustomSize")]

        public double JointSize
        {
            get
            {
                if (AutoFitMTO)
                {
                    return (ReverseConnection) ? ItemCode2.Size2 : ItemCode2.Size1;
                }
                else
                {
                    return CustomSize ?? 0;
                }
            }
            set
            {
                CustomSize = value;
            }
        }
        /// <summary>
        /// Priority is the reverse of the other Auto properties: a stored WPS wins whatever
        /// AutoFitMTO says. Only a null WPS falls back to ItemCode2's WPS2 or WPS1, so setting null
        /// restores the item value.
        /// </summary>
        public byte? WPSAuto
        {
            get
            {
                if (!WPS.HasValue)
                {
                    if (ReverseConnection)
                    {
                        return ItemCode2.WPS2;
                    }
                    else
                        return ItemCode2.WPS1;

                }
                else return WPS;
            }
            set
            {
                WPS = value;
            }
        }
        /// <summary>
        /// Among RT-report entries whose result is "CutOut", takes the one with the latest report
        /// date and returns its repair's Fitup report. It uses the joint's own Fitup when there is
        /// no such entry, no repair or no repair fitup.
        /// </summary>
        public Report LastAcceptFitup
        {
            get
            {

                var c = NDTPWHTs.Where(m => ((m.Report != null) && (m.Report.ReportType.Name == "RTReport") && (m.Result != null) && (m.Result.Name == "CutOut"))).OrderBy(m => m.Report.ReportDate).LastOrDefault();

                return c?.WeldingRepair?.Fitup ?? Fitup;
            }
        }
        /// <summary>
        /// Like LastAcceptFitup, but any RT result other than "Accept" counts. It returns the
        /// newest such repair's Weld, falling back to the joint's own Weld.
        /// </summary>
        public Report LastAcceptWeld
        {
            get
            {
                var c = NDTPWHTs.Where(m => ((m.Report != null) && (m.Report.ReportType.Name == "RTReport") && (m.Result != null) && (m.Result.Name != "Accept"))).OrderBy(m => m.Report.ReportDate).LastOrDefault();

                return c?.WeldingRepair?.Weld ?? Weld;
            }
        }

        /// <summary>
        /// Looks only at the newest RT entry, so a newer request with no result yet makes this
        /// false even if an older RT was accepted.
        /// </summary>
        public bool IsRTAccept
        {
            get
            {
                return (LastRT != null) && (LastRT.Result != null) && (LastRT.Result.Name == "Accept");
            }
        }
        public bool IsUTAccept
        {
            get
            {
                return (LastUT != null) && (LastUT.Result != null) && (LastUT.Result.Name == "Accept");
            }
        }
        public bool IsPTAccept
        {
            get
            {
                return (LastPT != null) && (LastPT.Result != null) && (LastPT.Result.Name == "Accept");
            }
        }

        /// <summary>
        /// True only when the newest PWHT entry has its report attached; an older completed PWHT
        /// does not count once a newer request is pending.
        /// </summary>
        public bool PWHTTDone
        {
            get
            {
                return (LastPWHT != null) && (LastPWHT.Report != null);
            }
        }
        /// <summary>
        /// Rules in order: an "FW" joint on any material not containing "S.S" needs PWHT whatever
        /// its thickness. Other joints except "SW" need it on "Nace" non-"S.S" material, on exactly
        /// "C.S" or "LTCS" above 19.31, or on exactly "A.S" above 13. Example: a non-SW, non-FW
        /// joint on C.S at 20 gives true, while 19.31 exactly gives false. SW joints always give
        /// false.
        /// </summary>
        public bool PWHTNeed
        {
            get
            {
                if ((JointTypeAuto != null) && (JointTypeAuto.Name == "FW") && !IsoMetric.ClassMat.Material.Contains("S.S"))
                    return true;
                if ((JointTypeAuto != null) && (JointTypeAuto.Name != "SW"))
                {
                    if ((IsoMetric.ClassMat.Material.Contains("Nace") && !IsoMetric.ClassMat.Material.Contains("S.S")))
                        return true;

                    if (((IsoMetric.ClassMat.Material == "C.S") || (IsoMetric.ClassMat.Material == "LTCS")) && (JointThkAuto > 19.31))
                        return true;

                    if (((IsoMetric.ClassMat.Material == "A.S")) && (JointThkAuto > 13))
                        return true;
                }

                return false;
            }
        }

        /// <summary>
        /// The non-short-circuit | means Contains("PAD") is evaluated even when the name is "BR".
        /// </summary>
        public bool PTNeed
        {
            get
            {
                return (JointTypeAuto != null) && (JointTypeAuto.Name == "BR" | JointTypeAuto.Name.Contains("PAD"));
            }
        }
        /// <summary>
        /// Keeps RT requests and sorts ascending by report date when reported, otherwise by request
        /// date, so LastOrDefault is the most recent. OrderBy is stable, so on equal dates the
        /// entry later in enumeration wins. Returns null when there are none.
        /// </summary>
        public NDTPWHT LastRT
        {
            get
            {
                return NDTPWHTs.Where(m => m.Request.ReportType.Name == "RTRequest").OrderBy(m => (m.Report != null) ? m.Report.ReportDate : m.Request.ReportDate).LastOrDefault();
            }
        }
        /// <summary>
        /// Same selection as LastRT for PT requests.
        /// </summary>
        public NDTPWHT LastPT
        {
            get
            {
                return NDTPWHTs.Where(m => m.Request.ReportType.Name == "PTRequest").OrderBy(m => (m.Report != null) ? m.Report.ReportDate : m.Request.ReportDate).LastOrDefault();
            }
        }
        /// <summary>
        /// Same selection as LastRT for PWHT requests.
        /// </summary>
        public NDTPWHT LastPWHT
        {
            get
            {
                return NDTPWHTs.Where(m => m.Request.ReportType.Name == "PWHTRequest").OrderBy(m => (m.Report != null) ? m.Report.ReportDate : m.Request.ReportDate).LastOrDefault();
            }
        }
        /// <summary>
        /// Same selection as LastRT for UT requests.
        /// </summary>
        public NDTPWHT LastUT
        {
            get
            {
                return NDTPWHTs.Where(m => m.Request.ReportType.Name == "UTRequest").OrderBy(m => (m.Report != null) ? m.Report.ReportDate : m.Request.ReportDate).LastOrDefault();
            }
        }


        /// <summary>
        /// The first matching check wins, in workflow order: fit-up missing or not accepted, weld
        /// missing or not accepted, then inspection entries with "Repair" or "CutOut" results that
        /// have no WeldingRepair linked yet.
        /// </summary>
        public JointState FrontState
        {
            get
            {
                if (!FitupReportID.HasValue)
                    return JointState.Fitup;
                else if ((FitupResult == null) || (FitupResult.Name != "Accept"))
                    return JointState.FitupWaiting;

                else if (!WeldReportID.HasValue)
                    return JointState.Weld;
                else if ((WeldResult == null) || (WeldResult.Name != "Accept"))
                    return JointState.WeldWaiting;

                else if (HasUnrepairedResult("Repair"))
                    return JointState.WeldingRepair;
                else if (HasUnrepairedResult("CutOut"))
                    return JointState.FitupCutOut;

                // Every CutOut entry reaching this point has a WeldingRepair, because the
                // FitupCutOut check above returned false. Only the first one in enumeration order
                // is tested for a missing weld report.
                var c = NDTPWHTs.Where(n => ((n.Result != null) && (n.Result.Name == "CutOut"))).Select(n => n.WeldingRepair);
                if ((c.Count() != 0) && !c.First().WeldReportID.HasValue)
                    return JointState.WeldCutOut;

                else if (NDTPWHTs.Where(m => !m.ReportID.HasValue).Count() != 0)
                {
                    // Only the first pending entry (no ReportID) decides the state; other pending
                    // entries are ignored. A request type not listed here falls through to Ready.
                    if (NDTPWHTs.Where(m => !m.ReportID.HasValue).First().Request.ReportType.Name == "RTRequest")
                        return JointState.RT;
                    else if (NDTPWHTs.Where(m => !m.ReportID.HasValue).First().Request.ReportType.Name == "PTRequest")
                        return JointState.PT;
                    else if (NDTPWHTs.Where(m => !m.ReportID.HasValue).First().Request.ReportType.Name == "PWHTRequest")
                        return JointState.PWHT;
                    else if (NDTPWHTs.Where(m => !m.ReportID.HasValue).First().Request.ReportType.Name == "MTRequest")
                        return JointState.MT;
                    else if (NDTPWHTs.Where(m => !m.ReportID.HasValue).First().Request.ReportType.Name == "UTRequest")
                        return JointState.UT;
                }

                return JointState.Ready;
            }
        }

        /// <summary>
        /// &amp;&amp; binds tighter than ||, so an entry matches if it has a Repair or CutOut
        /// result with no repair yet, or it has a repair for a CutOut whose WeldResultID is still
        /// unset. Returns the first match in enumeration order, or null.
        /// </summary>
        public NDTPWHT FrontRepair
        {
            get
            {
                return NDTPWHTs.FirstOrDefault(n => !(n.Result == null) && (n.WeldingRepair == null) && ((n.Result.Name == "Repair") || (n.Result.Name == "CutOut")) || ((n.WeldingRepair != null) && ((n.Result.Name == "CutOut") && !n.WeldingRepair.WeldResultID.HasValue)));
            }
        }




        /// <summary>
        /// Each comparison re-reads FrontState, which reruns its queries. Fit-up is allowed at
        /// Fitup or FitupCutOut, weld at Weld or WeldCutOut, and the "WeldingReapir" name only at
        /// WeldingRepair.
        /// </summary>
        public bool ReportAllowed(ReportType reportType)
        {
            switch (reportType.Name)
            {
                case "Fitup":
                    return FrontState == JointState.Fitup || FrontState == JointState.FitupCutOut;
                case "Weld":
                    return FrontState == JointState.Weld || FrontState == JointState.WeldCutOut;
                case "WeldingReapir":
                    return FrontState == JointState.WeldingRepair;
            }
            // Any other type is allowed when the enum name of the current state equals its
            // Abbreviation, e.g. state RT with abbreviation "RT".
            return Enum.GetName(typeof(JointState), FrontState) == reportType.Abbreviation;

        }

        /// <summary>
        /// Joints with a SupportID get "S-" when the loaded Support has PunchB true, otherwise
        /// "SW-". A suffix is appended with "-" only when it is non-empty. Examples: SupportID set,
        /// PunchB false, JointNo 12, suffix "A" gives "SW-12-A"; no support, JointNo 7, null suffix
        /// gives "7". An unloaded Support also yields "SW-".
        /// </summary>
        public override string ToString()
        {
            if (SupportID.HasValue)
            {
                if ((Support != null) && (Support.PunchB == true))
                {
                    if (JointSuffix != null && JointSuffix != string.Empty)
                        return "S-" + JointNo.ToString() + "-" + JointSuffix;
                    else
                        return "S-" + JointNo.ToString();
                }

                if (JointSuffix != null && JointSuffix != string.Empty)
                    return "SW-" + JointNo.ToString() + "-" + JointSuffix;
                else
                    return "SW-" + JointNo.ToString();
            }
            else
            {
                if (JointSuffix != null && JointSuffix != string.Empty)
                    return JointNo.ToString() + "-" + JointSuffix;
                else
                    return JointNo.ToString();
            }
        }
        public string JointString { get { return this.ToString(); } }

        /// <summary>
        /// Starting with empty sets lets the computed properties run on a new, unsaved joint; with
        /// no FitupReportID, FrontState is Fitup.
        /// </summary>
        public JointHistory()
        {
            NextJoint = new HashSet<JointHistory>();
            NDTPWHTs = new HashSet<NDTPWHT>();
            IsoParts = new HashSet<IsoPart>();
            IsoParts1 = new HashSet<IsoPart>();
        }

        [Required]
        public int IsoMetricID { get; set; }
        [Key]
        [Required]
        public int JointID { get; set; }
        [Required]
        public int JointNo { get; set; }
        [MaxLength(20)]
        public string JointSuffix { get; set; }
        public int? Sheet { get; set; }
        [MaxLength(100)]
        public string DeleteRemark { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        [MaxLength(20)]
        public string SpoolNo { get; set; }
        public DateTime? DataEntryDate { get; set; }
        public int? TPID { get; set; }
        [Required]
        public bool TieInJoint { get; set; }
        [Required]
        public bool PunchB { get; set; }
        [Required]
        public bool GoldenJoint { get; set; }
        /// <summary>
        /// FrontState tests only HasValue here, not the Fitup navigation.
        /// </summary>
        public int? FitupReportID { get; set; }
        public int? FitterID { get; set; }
        [MaxLength(25)]
        public string HeatNo1 { get; set; }
        [MaxLength(25)]
        public string HeatNo2 { get; set; }
        public byte? FitupResultID { get; set; }
        [MaxLength(100)]
        public string FitupRemark { get; set; }
        public int? TWID { get; set; }
        /// <summary>
        /// FrontState tests HasValue here to tell Weld from WeldWaiting.
        /// </summary>
        public int? WeldReportID { get; set; }
        public int? GT1ID { get; set; }
        public int? SM1ID { get; set; }
        public int? GT2ID { get; set; }
        public int? SM2ID { get; set; }
        public byte? WeldResultID { get; set; }
        [MaxLength(100)]
        public string WeldRemark { get; set; }
        [Required]
        public bool Production { get; set; }
        public int? SupportID { get; set; }
        [Required]
        public int ItemCode1ID { get; set; }
        /// <summary>
        /// ItemCode2 is the item every Auto property reads in auto mode; ItemCode1 is not read by
        /// any computed property in this class.
        /// </summary>
        [Required]
        public int ItemCode2ID { get; set; }
        public int? FrontID { get; set; }
        /// <summary>
        /// Selects side 2 of ItemCode2 (JointType2, Sch2, Thk2, Size2, WPS2) instead of side 1.
        /// </summary>
        [Required]
        public bool ReverseConnection { get; set; }
        public int? NextJointID { get; set; }
        public int? LenghtToNJ { get; set; }
        [Required]
        public int ContractorID { get; set; }
        [Required]
        public bool PackageChecked { get; set; }
        /// <summary>
        /// When set, takes precedence over the item's WPS in WPSAuto.
        /// </summary>
        public byte? WPS { get; set; }
        [Required]
        public bool Shop { get; set; }
        public int? Length { get; set; }
        public int? ExternalID { get; set; }
        public byte? JointTypeID { get; set; }
        /// <summary>
        /// The Custom columns are returned by the Auto properties only when AutoFitMTO is false.
        /// </summary>
        public double? CustomSize { get; set; }
        [MaxLength(10)]
        public string CustomSch { get; set; }
        public double? CustomThk { get; set; }
        [Required]
        public bool AutoFitMTO { get; set; }
        [MaxLength(10)]
        public string Rev { get; set; }
        [MaxLength(20)]
        public string ItemType1 { get; set; }
        [MaxLength(20)]
        public string ItemType2 { get; set; }

        public virtual IsoMetric IsoMetric { get; set; }
        public virtual Welder Fitter { get; set; }
        public virtual Report Fitup { get; set; }
        public virtual Result FitupResult { get; set; }
        public virtual Report Front { get; set; }
        public virtual Welder GT1 { get; set; }
        public virtual Welder GT2 { get; set; }
        public virtual ICollection<JointHistory> NextJoint { get; set; }
        /// <summary>
        /// Backing value for JointTypeAuto outside auto mode.
        /// </summary>
        public virtual JointType CustomJointType { get; set; }
        public virtual MTO ItemCode1 { get; set; }
        public virtual MTO ItemCode2 { get; set; }
        public virtual Welder SM1 { get; set; }
        public virtual Welder SM2 { get; set; }
        public virtual Support Support { get; set; }
        public virtual TestPackage TestPackage { get; set; }
        public virtual Welder TW { get; set; }
        public virtual Report Weld { get; set; }
        public virtual Result WeldResult { get; set; }
        /// <summary>
        /// Source of every inspection-derived value: LastRT and its siblings, FrontState,
        /// FrontRepair and PWHTTDone.
        /// </summary>
        public virtual ICollection<NDTPWHT> NDTPWHTs { get; set; }
        public virtual ICollection<IsoPart> IsoParts { get; set; }
        public virtual ICollection<IsoPart> IsoParts1 { get; set; }
        public virtual Contractor Contractor { get; set; }

        /// <summary>
        /// True when any entry has a result with the given name and no WeldingRepair linked yet.
        /// </summary>
        private bool HasUnrepairedResult(string state)
        {
            return NDTPWHTs.Any(n => (n.Result != null) && (n.Result.Name == state) && (n.WeldingRepair == null));
        }

    }

    /// <summary>
    /// ToString returns Description, which is optional and may be null.
    /// </summary>
    public  class Project
    {
        public override string ToString()
        {
            return Description;
        }

        public Project()
        {
            Groups = new HashSet<Group>();
        }

        [Required]
        public short ProjectID { get; set; }
        [MaxLength(50)]
        [Required]
        public string Name { get; set; }
        [MaxLength(10)]
        [Required]
        public string Abbreviation { get; set; }
        [MaxLength(100)]
        public string Description { get; set; }

        public virtual ICollection<Group> Groups { get; set; }
    }
    /// <summary>
    /// The nullable flags are stored per type; the code here does not read them.
    /// </summary>
    public  class JointType
    {
        public override string ToString()
        {
            return Name;
        }

        public JointType()
        {
            JointHistories = new HashSet<JointHistory>();
            MTOes = new HashSet<MTO>();
            MTOes1 = new HashSet<MTO>();
            WQTs = new HashSet<WQT>();
        }

        [Required]
        public byte JointTypeID { get; set; }
        [MaxLength(50)]
        [Required]
        public string Name { get; set; }
        public bool? PWHT { get; set; }
        public bool? RT { get; set; }
        public bool? PT { get; set; }
        public bool? MT { get; set; }
        public bool? UT { get; set; }

        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual ICollection<MTO> MTOes { get; set; }
        public virtual ICollection<MTO> MTOes1 { get; set; }
        public virtual ICollection<WQT> WQTs { get; set; }

    }
    /// <summary>
    /// Item record with two ends, each carrying size, joint type, WPS, schedule and thickness;
    /// JointHistory reads one end depending on ReverseConnection.
    /// </summary>
    public class MTO : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;
        public void OnPropertyChanged(PropertyChangedEventArgs args)
        {
            var handler = this.PropertyChanged;
            if (handler != null)
                handler(this, args);

        }
        /// <summary>
        /// The setter writes ItemCode and raises the change under the name "ItemCode"; assigning
        /// ItemCode directly raises nothing.
        /// </summary>
        public string ItemCode2
        {
            get
            {
                return ItemCode;
            }
            set { ItemCode = value; OnPropertyChanged(new PropertyChangedEventArgs("ItemCode")); }

        }
        /// <summary>
        /// Same pattern as ItemCode2, raising the change under the name "Description".
        /// </summary>
        public string Description2
        {
            get
            {
                return Description;
            }
            set { Description = value; OnPropertyChanged(new PropertyChangedEventArgs("Description")); }

        }

        /// <summary>
        /// Treats a null collection as empty, drops blank heat numbers and removes duplicates into
        /// a new list. Example: "H1", " ", "H1", "H2" gives H1, H2.
        /// </summary>
        public ICollection<string> HeatNumbers
        {
            get
            {
                var d = (MaterialEntrances ?? Enumerable.Empty<MaterialEntrance>()).Select(m => m.HeatNumber).Where(h => !string.IsNullOrWhiteSpace(h)).Distinct().ToList();
                return d;
            }
        }

        public override string ToString()
        {
            return ItemCode;
        }

        /// <summary>
        /// Total entered quantity minus total issued quantity, e.g. 50 in and 12 out gives 38.
        /// Unlike HeatNumbers, it has no null guard and relies on the constructor's sets.
        /// </summary>
        public int ItemInventory
        {
            get
            {
                return (MaterialEntrances.Sum(m => m.Qty) - (MaterialOutputs.Sum(m => m.Qty)));
            }
        }

        /// <summary>
        /// Joins code and description with a colon, e.g. code P1 and description Pipe give
        /// "P1:Pipe".
        /// </summary>
        public string SearchSource => ItemCode + ":" + Description;

        public MTO()
        {
            JointHistories = new HashSet<JointHistory>();
            JointHistories1 = new HashSet<JointHistory>();
            BOMs = new HashSet<BOM>();
            MaterialEntrances = new HashSet<MaterialEntrance>();
            MaterialOutputs = new HashSet<MaterialOutput>();
        }

        [Key]
        [Required]
        public int MTOID { get; set; }
        [MaxLength(25)]
        [Required]
        public string ItemCode { get; set; }
        [MaxLength(255)]
        public string Description { get; set; }
        [Required]
        public double Size1 { get; set; }
        [Required]
        public double Size2 { get; set; }
        [Required]
        public byte JointType1ID { get; set; }
        [Required]
        public byte JointType2ID { get; set; }
        [MaxLength(20)]
        public string Type { get; set; }
        public int? ClassID { get; set; }
        [Required]
        public byte WPS1 { get; set; }
        [Required]
        public byte WPS2 { get; set; }
        public string Detail { get; set; }
        public DateTime? DataEntryDate { get; set; }
        [MaxLength(10)]
        public string Sch2 { get; set; }
        /// <summary>
        /// Side 2 thickness is optional; when it is missing, JointThkAuto uses the joint's
        /// CustomThk for reversed joints.
        /// </summary>
        public double? Thk2 { get; set; }
        [MaxLength(10)]
        [Required]
        public string Sch1 { get; set; }
        [Required]
        public double Thk1 { get; set; }

        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual ICollection<JointHistory> JointHistories1 { get; set; }
        public virtual JointType JointType1 { get; set; }
        public virtual JointType JointType2 { get; set; }
        public virtual ICollection<BOM> BOMs { get; set; }
        public virtual ClassMat ClassMat { get; set; }
        public virtual ICollection<MaterialEntrance> MaterialEntrances { get; set; }
        public virtual ICollection<MaterialOutput> MaterialOutputs { get; set; }
    }
}
