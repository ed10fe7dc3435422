/*
 * Runs the validation, navigation and save logic of a multi-tab editor for a distributor record.
 * The PAN and PIN checks are shared by the Help, Save As Draft and Send For Approval buttons, each
 * of which treats failures differently. The company combo decides whether tab 10 is shown, and the
 * Next and Previous buttons step over that tab when it is hidden. The group incharge, senior and
 * junior combos cascade: each selection reloads the next list, and the junior choice is what gets
 * saved. File pickers record local paths in lCMSFile entries keyed by name, and
 * SaveOtherInformation receives the same timestamp as the main save.
 */
using System;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using System.Text.RegularExpressions;
using System.IO;
using SELRADEX.ServerData;
using SELRADEX.Utils;
using SELRADEX.Services;
using Infragistics.Win.UltraWinTabControl;
using Infragistics.Win.UltraWinEditors;
using Microsoft.Reporting.WinForms;
using Infragistics.Win;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Holds the text that uBtnRejectionReason_Click shows in the rejection-reason dialog.
        /// </summary>
        private String RejectionReason { get; set; }

        /// <summary>
        /// A getter with side effects: on each failure it shows its own warning, so callers only
        /// need to return when it gives false.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                // The empty check runs on the untrimmed text, so whitespace-only input gets past
                // it and is then rejected by the pattern below.
                if (String.IsNullOrEmpty(uTxtPANNo.Text))
                {
                    ShowWarning(@"Please enter permanent account no.");
                    return false;
                }

                // Five uppercase letters, four digits, one uppercase letter; for example
                // "ABCDE1234F" passes, while "abcde1234f" fails because the match is
                // case-sensitive.
                string pattern = @"^[A-Z]{5}[0-9]{4}[A-Z]{1}$";
                var regex = new Regex(pattern);
                
                if (!regex.IsMatch(uTxtPANNo.Text.Trim()))
                {
                    ShowWarning(@"Invalid PAN Number.");
                    return false;
                }

                // Uniqueness is checked with the current Id as well as the trimmed PAN. On failure
                // the owning party is looked up only to name it in the warning.
                if (!DistributorService.IsUniquePANNo(Id, uTxtPANNo.Text.Trim()))
                {
                    var r = DistributorService.GetByPANNo(uTxtPANNo.Text.Trim());
                    ShowWarning(@"This PAN Number already exist for " + r.OrganizationName + " party");
                    return false;
                }

                return true;
            }
        }

        /// <summary>
        /// Unlike IsValidPAN, this shows nothing itself. It rebuilds _validatePINMessage on every
        /// read and leaves the caller to decide whether a duplicate PIN blocks the action. No
        /// format check is made here.
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                _validatePINMessage = new StringBuilder();
                var listOfRetailOutlet = DistributorService.GetByPIN(Id, uTxtPostalAddressPIN.Text.Trim());
                
                if (listOfRetailOutlet.Count > 0)
                {
                    // Lists every matching party, so two matches named A and B produce "This PIN
                    // Code already exist for A, B party".
                    var array = listOfRetailOutlet.Select(r => r.OrganizationName).ToArray();
                    var names = string.Join(", ", array);
                    
                    _validatePINMessage.AppendLine(@"This PIN Code already exist for " + names + " party");
                    
                    return false;
                }

                return true;
            }
        }

        private void uCmbCompany_ValueChanged(object sender, EventArgs e)
        {
            // Tab 10 is hidden first and shown again only for company values 1 or 2, so any other
            // value leaves it hidden. The Next and Previous handlers rely on this to skip it.
            uTabCtrlDistributorship.Tabs[10].Visible = false;

            // Each company shows its own group box in the same bounds on tab 10 and hides the
            // other one, so only one of them is ever visible at a time.
            if ((int)uCmbCompany.Value == 2)
            {
                uTabCtrlDistributorship.Tabs[10].Visible = true;
                uGrpBoxSELRADEX.Visible = true;
                uGrpBoxELVOVEL.Visible = false;
                uGrpBoxSELRADEX.SetBounds(7, 7, 486, 436);
            }

            if ((int)uCmbCompany.Value == 1)
            {
                uTabCtrlDistributorship.Tabs[10].Visible = true;
                uGrpBoxSELRADEX.Visible = false;
                uGrpBoxELVOVEL.Visible = true;
                uGrpBoxELVOVEL.SetBounds(7, 7, 486, 436);
            }
        }

        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            // Loads the active executives under the chosen group incharge into the senior combo.
            var executives = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.TSO, (int)AccessTypes.CMS, (int)EmployeeType.GIC, (long) uCmbGIC.Value);
            // A placeholder with ID 0 is put at index 0. The save code treats index 0 of the
            // junior combo as "no selection" and saves null.
            executives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbSNR.DataSource = executives;
            uCmbSNR.DisplayMember = "Name";
            uCmbSNR.ValueMember = "ID";
            uCmbSNR.DataBind();
            // Resetting to the placeholder means a senior picked under a different group incharge
            // can't stay selected.
            uCmbSNR.SelectedIndex = 0;
        }

        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            // Same pattern one level down: the junior list is filtered by the selected senior, and
            // reset to its placeholder whenever the senior changes.
            var executives = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.PSO, (int)AccessTypes.CMS, (int)EmployeeType.TSO, (long)uCmbSNR.Value);
            executives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbJNR.DataSource = executives;
            uCmbJNR.DisplayMember = "Name";
            uCmbJNR.ValueMember = "ID";
            uCmbJNR.DataBind();
            uCmbJNR.SelectedIndex = 0;
        }
        
        private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            // The state is cleared before the lookup, so choosing the district placeholder, or a
            // district that can't be found, leaves the state at index 0.
            uCmbPostalAddressState.SelectedIndex = 0;

            if (uCmbPostalAddressDistrict.SelectedIndex > 0)
            {
                var district = DistrictService.GetById((long)uCmbPostalAddressDistrict.Value);
                if (district != null)
                {
                    // The state combo is always driven by the district's StateID, so the user
                    // can't end up with a state that disagrees with the district.
                    uCmbPostalAddressState.Value = district.StateID.Value;
                }
            } 
        }

        private void uBtnAuthorizedPersonPhotoBrowse_Click(object sender, EventArgs e)
        {
            var ofd = new OpenFileDialog();
            ofd.Filter = @"Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg";
            if (ofd.ShowDialog() != DialogResult.Cancel)
            {
                uTxtAuthorizedPersonPhoto.Text = ofd.FileName;
                // The preview is loaded from the chosen path, and the same path is recorded on the
                // AUTHORIZED_PERSON_PHOTO entry of lCMSFile.
                uPicAuthorizedPersonPhoto.Image = Image.FromFile(uTxtAuthorizedPersonPhoto.Text);

                lCMSFile.FirstOrDefault(f => f.Key == @"AUTHORIZED_PERSON_PHOTO").LocalFilePath = uTxtAuthorizedPersonPhoto.Text;
            }
        }
        
        private void uBtnAuthorizedPersonPhotoRemove_Click(object sender, EventArgs e)
        {
            uTxtAuthorizedPersonPhoto.Text = string.Empty;
            uPicAuthorizedPersonPhoto.Image = null;

            // Both the local path and the remote name are cleared, so neither a new pick nor the
            // previously stored file stays on the entry.
            lCMSFile.FirstOrDefault(f => f.Key == @"AUTHORIZED_PERSON_PHOTO").LocalFilePath = string.Empty;
            lCMSFile.FirstOrDefault(f => f.Key == @"AUTHORIZED_PERSON_PHOTO").RemoteFileName = string.Empty;
        }
        
        /// <summary>
        /// Shared handler for several file text editors. Each editor's Tag holds the key of its
        /// lCMSFile entry, so the Tag must match a key in that list.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case @"Browse":
                    var ofd = new OpenFileDialog();
                    // Unlike the photo picker, this dialog accepts PDFs as well as JPEG images.
                    ofd.Filter = @"Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg|PDF (.pdf)|*.pdf";
                    if (ofd.ShowDialog() != DialogResult.Cancel)
                    {
                        ((UltraTextEditor)sender).Text = ofd.FileName;
                        lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = ofd.FileName;
                    }
                    break;
                case @"Remove":
                    ((UltraTextEditor)sender).Text = string.Empty;

                    // Remove clears the remote name as well as the local path, the same as the
                    // photo Remove button.
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
            }
        }

        private void uTabCtrlDistributorship_SelectedTabChanged(object sender, SelectedTabChangedEventArgs e)
        {
            // All navigation buttons are switched on and the save buttons off by default, then
            // adjusted for the first and last tabs. Saving is therefore possible only from the
            // last tab.
            uBtnFirst.Enabled = true;
            uBtnPrevious.Enabled = true;
            uBtnNext.Enabled = true;
            uBtnLast.Enabled = true;
            uBtnSaveAsDraft.Enabled = false;
            uBtnSendForApproval.Enabled = false;

            if (uTabCtrlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = false;
                uBtnPrevious.Enabled = false;
            }

            if (uTabCtrlDistributorship.SelectedTab.Index == uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uBtnNext.Enabled = false;
                uBtnLast.Enabled = false;
                uBtnSaveAsDraft.Enabled = true;
                uBtnSendForApproval.Enabled = true;
            }
        }

        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[0];
        }

        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            if (uTabCtrlDistributorship.SelectedTab.Index > 0)
            {
                // When the company is neither 1 nor 2, tab 10 is hidden, so Previous from tab 11
                // jumps back two tabs to tab 9.
                if ((int)uCmbCompany.Value != 1 && (int)uCmbCompany.Value != 2 && uTabCtrlDistributorship.SelectedTab.Index == 11)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 2];
                }
                else
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 1];
                }
            }

            
        }

        private void uBtnNext_Click(object sender, EventArgs e)
        {
            // Leaving tab 1 refreshes the existing-customer option from the PAN, so later tabs
            // show a value based on the PAN just entered.
            if (uTabCtrlDistributorship.SelectedTab.Index == 1)
            {
                if (CommonService.IfExistingCustomerOfEvsaroSeeds(uTxtPANNo.Text.Trim()))
                {
                    uOptExistingDistributorOfEvsaroSeeds.Value = @"Yes";
                }
                else
                {
                    uOptExistingDistributorOfEvsaroSeeds.Value = @"No";
                }
            }

            if (uTabCtrlDistributorship.SelectedTab.Index < uTabCtrlDistributorship.Tabs.Count - 1)
            {
                // Mirror of the Previous rule: with tab 10 hidden, Next from tab 9 jumps straight
                // to tab 11.
                if ((int)uCmbCompany.Value != 1 && (int)uCmbCompany.Value != 2 && uTabCtrlDistributorship.SelectedTab.Index == 9)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 2];
                }
                else
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 1];
                }
            }
        }

        private void uBtnLast_Click(object sender, EventArgs e)
        {
            // Last skips the tabs in between, including tab 1, so it repeats the existing-customer
            // lookup itself before jumping.
            if (CommonService.IfExistingCustomerOfEvsaroSeeds(uTxtPANNo.Text.Trim()))
            {
                uOptExistingDistributorOfEvsaroSeeds.Value = @"Yes";
            }
            else
            {
                uOptExistingDistributorOfEvsaroSeeds.Value = @"No";
            }
            
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.Tabs.Count - 1];
        }

        private void uBtnHelp_Click(object sender, EventArgs e)
        {
            // Only runs the checks and reports a problem: a PAN failure stops it, and after that
            // only the first failing check, IsValid before IsValidPIN, is shown. Nothing is shown
            // when all checks pass.
            if (!IsValidPAN) return;

            if (!IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
            }
            else if (!IsValidPIN)
            {
                ShowWarning(_validatePINMessage.ToString());
            }
        }

        private void uBtnRejectionReason_Click(object sender, EventArgs e)
        {
            var approvalRequestRejectionReasonViewForm = new ApprovalRequestRejectionReasonViewForm();
            approvalRequestRejectionReasonViewForm.uTxtReason.Text = RejectionReason;
            approvalRequestRejectionReasonViewForm.ShowDialog(this);
        }

        private void uBtnSaveAsDraft_Click(object sender, EventArgs e)
        {
            // For a draft, the PAN is a hard requirement, while general and PIN failures can each
            // be overridden by answering Yes.
            if (!IsValidPAN) return;

            if (!IsValid)
            {
                if (ShowQuestion(_invalidMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;
            }

            if (!IsValidPIN)
            {
                if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;
            }

            cms_distributor_master r = null;
            String msg = "Information does not save due to error.";
            // One timestamp is shared by the main save and SaveOtherInformation, so both parts of
            // the record carry the same time.
            DateTime now = DateTime.Now;
            // With an Id the existing record is updated; without one a new record is created. Both
            // calls take the same form values.
            if (Id != null)
            {
                r = DistributorService.SaveOrUpdateAsDraft(
                    Id.Value, 

                    uTxtOrganizationName.Text,
                    Convert.ToString(uOptNatureOfEntity.Value),
                    uTxtOtherNatureOfEntity.Text,
                    uTxtPANNo.Text,

                    (int)uCmbCompany.Value,

                    uTxtAuthorizedPersonName.Text,
                    Convert.ToString(uOptAuthorizedPersonGender.Value),
                    Common.ConvertToDate(uTxtDOB.Text),
                    Convert.ToString(uOptAuthorizedPersonRelationship.Value),

                    uCmbJNR.SelectedIndex > 0 ? (long)uCmbJNR.Value : (long?)null,

                    EmployeeId, now
                );

                msg = string.Format("Information saved successfully.");
            }
            else
            {
                r = DistributorService.SaveAsDraft(

                    uTxtOrganizationName.Text,
                    Convert.ToString(uOptNatureOfEntity.Value),
                    uTxtOtherNatureOfEntity.Text,
                    uTxtPANNo.Text,

                    (int)uCmbCompany.Value,

                    uTxtAuthorizedPersonName.Text,
                    Convert.ToString(uOptAuthorizedPersonGender.Value),
                    Common.ConvertToDate(uTxtDOB.Text),
                    Convert.ToString(uOptAuthorizedPersonRelationship.Value),

                    uCmbJNR.SelectedIndex > 0 ? (long)uCmbJNR.Value : (long?)null,

                    EmployeeId, now
                );

                msg = string.Format("Information saved successfully.");
            }

            // A null result means the save failed. In that case the related information is not
            // saved and the form stays open.
            if (r != null)
            {
                // The related information is saved against the returned ID and PAN, so it also
                // works for a record that was just created.
                SaveOtherInformation(r.ID, r.PANNo, now);
                

                ShowInformation(msg);
                
                // The opener's grid is rebound before the form closes, so the list shows the saved
                // draft.
                if (Opener != null) ((BrandDistributorshipViewForm)Opener).BindGridView();
                
                Close();
            }
            else
            {
                msg = @"Information does not save due to error.";
                ShowError(msg);
            }
        }

        private void uBtnSendForApproval_Click(object sender, EventArgs e)
        {
            // For approval the rules are stricter than for a draft: any IsValid failure shows a
            // warning and nothing is saved, and only a duplicate PIN can be overridden.
            if (!IsValidPAN) return;

            if (!IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
            }
            else
            {
                if (!IsValidPIN)
                {
                    if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to send for approval?") != DialogResult.Yes)
                        return;
                }

                cms_distributor_master r = null;
                String msg = "Information does not save due to error.";
                DateTime now = DateTime.Now;
                if (Id != null)
                {
                    r = DistributorService.SaveOrUpdateForApproval(
                        Id.Value, 

                        uTxtOrganizationName.Text,
                        Convert.ToString(uOptNatureOfEntity.Value),
                        uTxtOtherNatureOfEntity.Text,
                        uTxtPANNo.Text,

                        (int)uCmbCompany.Value,

                        uTxtAuthorizedPersonName.Text,
                        Convert.ToString(uOptAuthorizedPersonGender.Value),
                        Common.ConvertToDate(uTxtDOB.Text),
                        Convert.ToString(uOptAuthorizedPersonRelationship.Value),

                        uCmbJNR.SelectedIndex > 0 ? (long)uCmbJNR.Value : (long?)null,

                        null,

                        EmployeeId, now
                    );

                    msg = string.Format("Information saved successfully.");
                }
                else
                {
                    r = DistributorService.SaveForApproval(
                        uTxtOrganizationName.Text,
                        Convert.ToString(uOptNatureOfEntity.Value),
                        uTxtOtherNatureOfEntity.Text,
                        uTxtPANNo.Text,

                        (int)uCmbCompany.Value,

                        uTxtAuthorizedPersonName.Text,
                        Convert.ToString(uOptAuthorizedPersonGender.Value),
                        Common.ConvertToDate(uTxtDOB.Text),
                        Convert.ToString(uOptAuthorizedPersonRelationship.Value),

                        uCmbJNR.SelectedIndex > 0 ? (long)uCmbJNR.Value : (long?)null,

                        null,

                        EmployeeId, now
                    );

                    msg = string.Format("Information saved successfully.");
                }

                if (r != null)
                {
                    SaveOtherInformation(r.ID, r.PANNo, now);
                    
                    ShowInformation(msg);
                    
                    string OrganizationName = r.OrganizationName;
                    // Null-conditional access leaves district and state null when the saved record
                    // has no address info or no linked district or state.
                    string District = r.cms_distributor_addressinfo?.selradex_district_master_postaladdress?.Name;
                    string State = r.cms_distributor_addressinfo?.selradex_state_master_postaladdress?.Name;
                    
                    string GroupIncharge = string.Empty, SeniorSalesExecutive = string.Empty, JuniorSalesExecutive = string.Empty;

                    // Fills the three hierarchy names from the saved junior representative. They
                    // stay empty strings when no hierarchy is found.
                    var juniorExecutive = EmployeeService.GetEmployeeHierarchyByJunior((long)r.JuniorRepresentativeID);
                    if (juniorExecutive != null)
                    {
                        GroupIncharge = juniorExecutive.GroupIncharge;
                        SeniorSalesExecutive = juniorExecutive.Senior;
                        JuniorSalesExecutive = juniorExecutive.Junior;
                    }

                    var listOfCmsUspDistributorInfoResult = CMSReportingService.GetDistributorshipInfo(r.ID);
                    // A report is produced only for companies 1 and 2, which each have their own
                    // embedded layout, and only when the distributorship query returns rows.
                    // Otherwise no PDF or mail is sent, but the form still refreshes and closes.
                    if (listOfCmsUspDistributorInfoResult.Count > 0 && (r.CompanyId == 1 || r.CompanyId == 2))
                    {
                        var report = new Microsoft.Reporting.WinForms.LocalReport();
                        
                        if (r.CompanyId == 2) report.ReportEmbeddedResource = "CMS.Reports.Verification.BrandDistributorshipSELRADEXVerifyReport.rdlc";
                        if (r.CompanyId == 1) report.ReportEmbeddedResource = "CMS.Reports.Verification.BrandDistributorshipELVOVELVerifyReport.rdlc";
                        report.EnableHyperlinks = true;

                        report.DataSources.Clear();
                        // The dataset name passed here has to match the name the report layout
                        // uses for its data source.
                        report.DataSources.Add(new ReportDataSource("dsR1", listOfCmsUspDistributorInfoResult));
                        report.Refresh();
                        
                        string mimeType, encoding, extension;
                        String[] streams;

                        Microsoft.Reporting.WinForms.Warning[] warnings;
                        // The PDF is rendered in memory. The out values are required by the Render
                        // signature, but only the bytes are used.
                        byte[] pdfBytes = report.Render("PDF", null, out mimeType, out encoding, out extension, out streams, out warnings);
                        
                        // The PDF is written to the working directory as organization name plus
                        // today's date (e.g. "Acme-20240131.pdf" style), so a second send on the
                        // same day overwrites the file. Characters not allowed in a file name are
                        // replaced with underscores.
                        string tempFileName = Path.Combine(Environment.CurrentDirectory, string.Format("{0}-{1}.pdf", string.Join("_", (OrganizationName ?? string.Empty).Split(Path.GetInvalidFileNameChars())), DateTime.Today.ToString("yyyyMMdd")));
                        using (FileStream fs = new FileStream(tempFileName, FileMode.Create))
                        {
                            fs.Write(pdfBytes, 0, pdfBytes.Length);
                            fs.Close();
                        }

                        // Mail goes out only when the PDF file exists, with the file path passed
                        // for attachment along with the hierarchy and location names.
                        if (File.Exists(tempFileName))
                        {
                            SendMail(OrganizationName, District, State, GroupIncharge, SeniorSalesExecutive, JuniorSalesExecutive, tempFileName);
                        }
                    }

                    // Refresh and close happen whether or not a report was sent, as long as the
                    // save itself succeeded.
                    if (Opener != null) ((BrandDistributorshipViewForm)Opener).BindGridView();
                    
                    Close();
                }
                else
                {
                    msg = @"Information does not save due to error.";
                    ShowError(msg);
                }
            }
        }
    }
}
