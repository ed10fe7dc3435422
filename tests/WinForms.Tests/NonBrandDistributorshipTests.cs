/*
 * Exercises the non-brand distributor editor in four cases: saving a draft, sending a complete
 * request to a verifier with three scanned files, sending a request for an organization with a
 * slash in its name, and saving a draft whose upload fails and then succeeds. Steps are built as
 * lists of Func<bool>, with two file-picking steps added for each file. The editor found by a step
 * is captured in a local so that later steps can use it. After ProgramRunner.Run returns, results
 * are checked through DistributorService, and stored files are checked by downloading them from
 * the configured image storage. The failing-upload test changes the CMS_FILEUPLOAD_URL
 * configuration row and restores it in a finally block.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Add Non-Brand Distributor": the list, its New button and the editor's draft.</summary>
    public class NonBrandDistributorshipTests
    {
        [Fact]
        public void DraftIsSavedAsNonBrandAndListed()
        {
            // Collects, in order, every message answered while the editor is open.
            var messages = new List<string>();
            bool listed = false;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Add Non-Brand Distributor"),
                () => Ui.Child<NonBrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<NonBrandDistributorshipViewForm>(), "uBtnAdd"),
                () =>
                {
                    var editor = Ui.Child<NonBrandDistributorshipEditorForm>();
                    if (editor == null) return false;
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtOrganizationName").Text = "Village Retail Store";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtPANNo").Text = "VLGRS1234K";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtMobileNo").Text = "9830099999";
                    // Only organization, PAN and mobile number are filled in; every other field is
                    // left empty for this draft.
                    return Ui.Click(editor, "uBtnSaveAsDraft");
                },
                // "Do you want to save anyway?", then "saved".
                Ui.AnswerUntilClosed<NonBrandDistributorshipEditorForm>(messages),
                () =>
                {
                    var grid = ProgramRunner.Field<UltraGrid>(Ui.Child<NonBrandDistributorshipViewForm>(), "ugResult");
                    // Equals is called on the PAN string, so a null cell simply counts as not
                    // listed.
                    listed = grid.Rows.Any(r => "VLGRS1234K".Equals(r.Cells["PANNo"].Value));
                    return true;
                },
            }).ToArray());
            // messages[0] throws if no message was answered at all.
            Assert.Contains("Do you want to save anyway?", messages[0]);
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("VLGRS1234K");
            // The draft is stored with the NON-BRAND type and Draft status, and the mobile number
            // is stored in the related contact info.
            Assert.Equal("NON-BRAND", saved.DistributorType);
            Assert.Equal((int)StatusEnum.Draft, saved.StatusId);
            Assert.Equal("9830099999", saved.cms_distributor_contactinfo.MobileNo);
            Assert.True(listed);
        }
    

        [Fact]
        public void CompleteRequestIsSentToTheChosenVerifierWithItsFiles()
        {
            // All tests in this class share this temp folder, and CreateDirectory does nothing if
            // it already exists.
            string dir = Path.Combine(Path.GetTempPath(), "winforms-tests-files");
            Directory.CreateDirectory(dir);
            var files = new Dictionary<string, string> { { "uTxtPANFile", "pan.pdf" }, { "uTxtGSTCertificateFile", "gst.pdf" }, { "uTxtBlankChequeFile", "cheque.jpg" } };
            // Each file's content starts with "scan of ", which the download check at the end
            // looks for.
            foreach (var file in files) File.WriteAllText(Path.Combine(dir, file.Value), "scan of " + file.Value);
            var messages = new List<string>();
            // Steps built before the run capture this variable, so they see the editor once the
            // fill step has assigned it.
            NonBrandDistributorshipEditorForm f = null;
            var steps = new List<Func<bool>>
            {
                () => Ui.Tool("Add Non-Brand Distributor"),
                () => Ui.Child<NonBrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<NonBrandDistributorshipViewForm>(), "uBtnAdd"),
                () =>
                {
                    if ((f = Ui.Child<NonBrandDistributorshipEditorForm>()) == null) return false;
                    var texts = new Dictionary<string, string> { { "uTxtOrganizationName", "Plains Input Store" }, { "uTxtPANNo", "PLNIS1234K" },
                        { "uTxtRepresentativeName", "B. Roy" }, { "uTxtMobileNo", "9830022222" }, { "uTxtEmail", "broy@example.com" },
                        { "uTxtPostalAddressStreet", "7 Station Road" }, { "uTxtPostalAddressPO", "Howrah" }, { "uTxtPostalAddressPIN", "711101" },
                        { "uTxtPlantAddressStreet", "Plot 9" }, { "uTxtPlantAddressPO", "Uluberia" }, { "uTxtPlantAddressPIN", "711316" },
                        { "uTxtGSTNo", "19PLNIS1234K1Z5" }, { "uTxtPrimaryBankName", "State Bank" }, { "uTxtPrimaryBranchNameWithAddress", "Howrah" },
                        { "uTxtPrimaryIFSCode", "SBIN0004321" }, { "uTxtPrimaryAccountNo", "9876543210" } };
                    foreach (var t in texts) ProgramRunner.Field<UltraTextEditor>(f, t.Key).Text = t.Value;
                    ProgramRunner.Field<UltraOptionSet>(f, "uOptPrimaryAccountType").Value = "Current";
                    foreach (var c in new[] { "uCmbPostalAddressDistrict", "uCmbPlantAddressDistrict", "uCmbGIC", "uCmbSNR", "uCmbJNR" })
                        ProgramRunner.Field<UltraComboEditor>(f, c).SelectedIndex = 1;
                    return true;
                },
            };
            // Two steps are added per file: press the field's Browse button, then choose the path.
            // C# foreach gives each iteration its own file variable, so each lambda keeps its own
            // entry.
            foreach (var file in files)
            {
                steps.Add(() => Ui.ClickEditorButton(f, file.Key, "Browse"));
                steps.Add(() => Ui.ChooseFile(Path.Combine(dir, file.Value)));
            }
            steps.AddRange(new Func<bool>[]
            {
                () => { Ui.ShowTabOf(f, "uTxtRequiredCreditLimit"); return Ui.Click(f, "uBtnSendForApproval"); },
                () =>
                {
                    var verifier = Ui.Child<DistributorVerifierForm>();
                    // A warning instead of the verifier dialog means the form found the request incomplete.
                    if (verifier == null) { var m = Ui.Answer("OK"); if (m != null) throw new Exception(m); return false; }
                    // Index 1 is expected to be the verifier with id 1, as the VerifierID assert
                    // below checks.
                    verifier.uCmbVrifier.SelectedIndex = 1;
                    return Ui.Click(verifier, "uBtnSubmit");
                },
                Ui.AnswerUntilClosed<NonBrandDistributorshipEditorForm>(messages),
            });
            // The login steps are put in front here because steps was built without them.
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(steps).ToArray());
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("PLNIS1234K");
            Assert.Equal((int)StatusEnum.Submitted, saved.StatusId);
            Assert.Equal(1L, saved.VerifierID);
            Assert.Equal("Plot 9", saved.cms_distributor_addressinfo.PlantAddressStreet);
            // Each stored file name is appended to the CMS_IMAGE_STORAGE value and downloaded.
            // Content starting with "scan of " shows the stored file is one of those written
            // above.
            var storage = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
            var info = saved.cms_distributor_fileinfo;
            using (var web = new WebClient())
            {
                foreach (var stored in new[] { info.PANFile, info.GSTCertificateFile, info.CancelledChequeFile })
                    Assert.StartsWith("scan of ", web.DownloadString(storage + stored));
            }
        }

        /// <summary>Opens a new non-brand editor and fills what sending for approval needs, with the three required files picked.</summary>
        private static List<Func<bool>> OpenAndFill(string organization, string pan, string pin, Action<NonBrandDistributorshipEditorForm> found)
        {
            string dir = Path.Combine(Path.GetTempPath(), "winforms-tests-files");
            Directory.CreateDirectory(dir);
            NonBrandDistributorshipEditorForm f = null;
            var steps = new List<Func<bool>>
            {
                () => Ui.Tool("Add Non-Brand Distributor"),
                () => Ui.Child<NonBrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<NonBrandDistributorshipViewForm>(), "uBtnAdd"),
                () =>
                {
                    if ((f = Ui.Child<NonBrandDistributorshipEditorForm>()) == null) return false;
                    // The caller receives the editor through found at the moment it is first seen,
                    // because this list is returned before any step runs.
                    found(f);
                    var texts = new Dictionary<string, string> { { "uTxtOrganizationName", organization }, { "uTxtPANNo", pan },
                        { "uTxtRepresentativeName", "S. Pal" }, { "uTxtMobileNo", "9830033333" }, { "uTxtEmail", "spal@example.com" },
                        { "uTxtPostalAddressStreet", "2 Mall Road" }, { "uTxtPostalAddressPO", "Dum Dum" }, { "uTxtPostalAddressPIN", pin },
                        { "uTxtPlantAddressStreet", "Plot 3" }, { "uTxtPlantAddressPO", "Barasat" }, { "uTxtPlantAddressPIN", "700124" },
                        { "uTxtGSTNo", "19" + pan + "1Z5" }, { "uTxtPrimaryBankName", "State Bank" }, { "uTxtPrimaryBranchNameWithAddress", "Dum Dum" },
                        { "uTxtPrimaryIFSCode", "SBIN0005678" }, { "uTxtPrimaryAccountNo", "1122334455" } };
                    foreach (var t in texts) ProgramRunner.Field<UltraTextEditor>(f, t.Key).Text = t.Value;
                    ProgramRunner.Field<UltraOptionSet>(f, "uOptPrimaryAccountType").Value = "Current";
                    foreach (var c in new[] { "uCmbPostalAddressDistrict", "uCmbPlantAddressDistrict", "uCmbGIC", "uCmbSNR", "uCmbJNR" })
                        ProgramRunner.Field<UltraComboEditor>(f, c).SelectedIndex = 1;
                    return true;
                },
            };
            foreach (var file in new[] { "uTxtPANFile", "uTxtGSTCertificateFile", "uTxtBlankChequeFile" })
            {
                // File names join the PAN and the field name, for example
                // ROYSA1234KuTxtPANFile.pdf, so tests with different PANs never share a file.
                string path = Path.Combine(dir, pan + file + ".pdf");
                File.WriteAllText(path, "scan for " + organization);
                steps.Add(() => Ui.ClickEditorButton(f, file, "Browse"));
                steps.Add(() => Ui.ChooseFile(path));
            }
            return steps;
        }

        [Fact]
        public void RequestOfAnOrganizationWithASlashInItsNameIsSent()
        {
            var messages = new List<string>();
            NonBrandDistributorshipEditorForm f = null;
            // The setter lambda hands the editor to f, which the send step below uses.
            var steps = OpenAndFill("Roy/Sons Agro", "ROYSA1234K", "700028", x => f = x);
            steps.AddRange(new Func<bool>[]
            {
                () => { Ui.ShowTabOf(f, "uTxtRequiredCreditLimit"); return Ui.Click(f, "uBtnSendForApproval"); },
                () =>
                {
                    var verifier = Ui.Child<DistributorVerifierForm>();
                    if (verifier == null) return false;
                    verifier.uCmbVrifier.SelectedIndex = 1;
                    return Ui.Click(verifier, "uBtnSubmit");
                },
                Ui.AnswerUntilClosed<NonBrandDistributorshipEditorForm>(messages),
            });
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(steps).ToArray());
            // Exactly one message is expected, the success text, so any extra prompt would fail
            // this assert.
            Assert.Equal(new[] { "Information saved successfully." }, messages);
            Assert.Equal((int)StatusEnum.Submitted, DistributorService.GetByPANNo("ROYSA1234K").StatusId);
        }

        [Fact]
        public void DraftWhoseUploadFailsStaysOpenAndSavesTheSameRecordAgain()
        {
            var first = new List<string>();
            var second = new List<string>();
            NonBrandDistributorshipEditorForm f = null;
            // Called directly because the configuration is read before Run, which would otherwise
            // be what creates the database.
            ProgramRunner.EnsureDatabase();
            // The real upload address is kept so that it can be restored after the failing save.
            string url = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");
            var steps = OpenAndFill("Retry Upload Traders", "RTRYU1234K", "700030", x => f = x);
            steps.AddRange(new Func<bool>[]
            {
                () => { SetUploadUrl("http://127.0.0.1:9/upload"); Ui.ShowTabOf(f, "uTxtRequiredCreditLimit"); return Ui.Click(f, "uBtnSaveAsDraft"); },
                // The failed upload's error, then no box while the editor stays open.
                () => { var m = Ui.Answer("OK"); if (m != null) first.Add(m); return m == null && first.Count > 0; },
                () => { SetUploadUrl(url); return Ui.Child<NonBrandDistributorshipEditorForm>() == null || Ui.Click(f, "uBtnSaveAsDraft"); },
                Ui.AnswerUntilClosed<NonBrandDistributorshipEditorForm>(second),
            });
            // The finally block puts the URL back even when the run throws, so later tests upload
            // to the real address.
            try { ProgramRunner.Run(Ui.LoginAsAdmin().Concat(steps).ToArray()); }
            finally { SetUploadUrl(url); }
            // The first save must not report success while the upload fails.
            Assert.DoesNotContain("Information saved successfully.", first);
            Assert.Equal(new[] { "Information saved successfully." }, second);
            var saved = DistributorService.GetByPANNo("RTRYU1234K");
            Assert.Equal((int)StatusEnum.Draft, saved.StatusId);
            // A non-empty PANFile on the record found by this PAN shows the retried save uploaded
            // the file.
            Assert.False(string.IsNullOrEmpty(saved.cms_distributor_fileinfo.PANFile));
        }

        private static void SetUploadUrl(string url)
        {
            using (var db = new SELRADEX.ServerData.SELRADEXEntities())
            {
                // Single throws if the key is missing or appears more than once; the change is
                // written at once by SaveChanges.
                db.selradex_configuration.Single(r => r.KeyName == "CMS_FILEUPLOAD_URL").KeyValue = url;
                db.SaveChanges();
            }
        }
    }
}
