/*
 * Drives a tabbed editor for an existing distributor record: the navigation buttons move between
 * tabs, and Save is enabled only on the last tab. The file pickers and remove buttons write local
 * paths into the shared lCMSFile list, located by key. Save first runs the PAN check, then the
 * general checks and then the PIN check. If they pass, it updates the record through
 * DistributorService, hands the new ID and PAN to SaveOtherInformation, mails the latest changes,
 * refreshes the opener's grid and closes. UploadFiles and UploadFile post each picked file as
 * multipart form data built by GetMultipartFormData, and record the returned remote path or error
 * message on that file.
 */
using CMS.Properties;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using System.Net;
using System.IO;
using System.Text;
using SELRADEX.Utils;
using System.Net.Mail;
using System.Text.RegularExpressions;
using Newtonsoft.Json;

namespace CMS
{
    public partial class BrandApprovedDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Jumps to the final tab. This fires SelectedTabChanged, which then disables Next and Last
        /// and enables Save.
        /// </summary>
        private void uBtnLast_Click(object sender, EventArgs e)
        {
            uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.Tabs.Count - 1];
        }
        /// <summary>
        /// Steps back one tab. The guard keeps the index from going below 0 on the first tab.
        /// </summary>
        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            if (uTabControlDistributorship.SelectedTab.Index > 0)
            {
                uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index - 1];
            }
        }
        /// <summary>
        /// Steps forward one tab. With 4 tabs, index 3 is the last, so the guard stops at Count - 1
        /// = 3.
        /// </summary>
        private void uBtnNext_Click(object sender, EventArgs e)
        {
            if (uTabControlDistributorship.SelectedTab.Index < uTabControlDistributorship.Tabs.Count - 1)
            {
                uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index + 1];
            }
        }
        /// <summary>
        /// Recomputes the enabled state of every navigation button whenever the tab changes, so
        /// Save is reachable only from the last tab.
        /// </summary>
        private void uTabControlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
        {
            // All buttons are re-enabled first, then the two edge checks below switch off what
            // does not apply. With a single tab, both checks hit and only Save stays enabled.
            uBtnFirst.Enabled = true;
            uBtnPrevious.Enabled = true;
            uBtnNext.Enabled = true;
            uBtnLast.Enabled = true;
            // Save starts disabled and is turned on only by the last-tab branch below.
            uBtnSave.Enabled = false;
            if (uTabControlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = false;
                uBtnPrevious.Enabled = false;
            }
            if (uTabControlDistributorship.SelectedTab.Index == uTabControlDistributorship.Tabs.Count - 1)
            {
                uBtnNext.Enabled = false;
                uBtnLast.Enabled = false;
                uBtnSave.Enabled = true;
            }
        }

        /// <summary>
        /// Lets the user pick a JPEG for the authorized person. It shows the path and a preview,
        /// and stores the path on the lCMSFile entry keyed AUTHORIZED_PERSON_PHOTO.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoBrowse_Click(object sender, EventArgs e)
        {
            OpenFileDialog fileDialog = new OpenFileDialog();
            fileDialog.Filter = "Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg";

            // Any result other than Cancel is taken as a selection.
            if (fileDialog.ShowDialog() != DialogResult.Cancel)
            {
                uTxtAuthorizedPersonPhoto.Text = fileDialog.FileName;
                uPicAuthorizedPersonPhoto.Image = Image.FromFile(uTxtAuthorizedPersonPhoto.Text);
                // Setting LocalFilePath marks this entry for upload; UploadFiles sends only
                // entries whose LocalFilePath is non-empty.
                lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = uTxtAuthorizedPersonPhoto.Text;
            }
        }
        /// <summary>
        /// Clears the photo from the screen and from its lCMSFile entry.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoRemove_Click(object sender, EventArgs e)
        {
            uTxtAuthorizedPersonPhoto.Text = string.Empty;
            uPicAuthorizedPersonPhoto.Image = null;
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = string.Empty;
            // RemoteFileName is also cleared, so the entry no longer carries the previously
            // uploaded path.
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").RemoteFileName = string.Empty;

        }
        /// <summary>
        /// One handler serves several file text editors. Each editor's Tag holds the key of its
        /// lCMSFile entry, and the pressed editor button's Key picks the action.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, Infragistics.Win.UltraWinEditors.EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case "Browse":
                    {
                        OpenFileDialog fileDialog = new OpenFileDialog();
                        // Unlike the photo picker, this filter also offers PDF files.
                        fileDialog.Filter = "Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg|PDF (.pdf)|*.pdf";

                        if (fileDialog.ShowDialog() != DialogResult.Cancel)
                        {
                            ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Text = fileDialog.FileName;
                            // The sender's Tag string picks which lCMSFile entry receives the
                            // chosen path.
                            lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).LocalFilePath = fileDialog.FileName;
                        }
                    }
                    break;
                // Remove empties both the local and remote file names, matching the photo remove
                // button.
                case "Remove":
                    {
                        ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Text = string.Empty;
                        lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                        lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    }
                    break;
            }

        }

        /// <summary>
        /// Saves the form. A failed PAN check stops at once, while failed general or PIN checks let
        /// the user answer Yes to save anyway.
        /// </summary>
        private void uBtnSave_Click(object sender, EventArgs e)
        {
            // IsValidPAN shows its own warning, and no override is offered for it.
            if (!IsValidPAN) return;

            // IsValid fills _invalidMessage with one line per failed rule, and that text is shown
            // in the question.
            if (!IsValid)
                if (ShowQuestion(_invalidMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;

            // IsValidPIN rebuilds _validatePINMessage, which lists the other parties that share
            // the PIN.
            if (!IsValidPIN)
                if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;

            cms_distributor_master distributor = null;

            // The text is replaced below depending on whether the update produced a record.
            string uploadErrorSuccessMessage = "Information does not save due to error.";

            // One timestamp is captured so SaveOrUpdate and SaveOtherInformation record the same
            // entry time.
            DateTime entryDateTime = DateTime.Now;

            // Only an existing record, one with Id set, is written. With no Id, distributor stays
            // null and the error branch runs.
            if (Id.HasValue)
            {
                // Only nature of entity, authorized person details, the DOB converted from text,
                // the employee and the timestamp are passed here. The rest of the form goes
                // through SaveOtherInformation.
                distributor = DistributorService.SaveOrUpdate(
                    Id.Value,
                    Convert.ToString(uOptNatureOfEntity.Value),
                    uTxtOtherNatureOfEntity.Text,
                    uTxtAuthorizedPersonName.Text,
                    Convert.ToString(uOptAuthorizedPersonGender.Value),
                    Common.ConvertToDate(uTxtDOB.Text),
                    Convert.ToString(uOptAuthorizedPersonRelationship.Value),
                    this.EmployeeId,
                    entryDateTime
                );

                uploadErrorSuccessMessage = "Information saved successfully.";
            }

            if (distributor != null)
            {

                // Uses the ID and PAN from the returned record rather than from the form.
                SaveOtherInformation(distributor.ID, distributor.PANNo, entryDateTime);

                // The success message is shown after SaveOtherInformation returns.
                ShowInformation(uploadErrorSuccessMessage);

                // A notification mail is sent only when the service reports at least one latest
                // change for this distributor.
                var lastInformations = DistributorService.GetLatestChangesById(distributor.ID);
                if (lastInformations.Count > 0)
                {
                    SendMail(distributor.OrganizationName, lastInformations);
                }

                // The opener is the approved customers view form; its grid is refreshed before this
                // form closes.
                if (this.Opener != null) ((ApprovedCustomerViewForm)this.Opener).BindGridView();

                // Closing comes last, after the mail and the grid refresh.
                this.Close();
            }
            else
            {
                // Reached when no record came back from the update, including the case where Id
                // has no value.
                uploadErrorSuccessMessage = "Information does not save due to error.";
                ShowError(uploadErrorSuccessMessage);
            }

        }
        /// <summary>
        /// Checks the PAN text and shows a warning on the first failure. It checks emptiness first,
        /// then format, then uniqueness among other records, and each step runs only if the one
        /// before passed.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                if (string.IsNullOrEmpty(uTxtPANNo.Text))
                {
                    ShowWarning("Please enter permanent account no.");
                    return false;
                }
                else
                {

                    // The trimmed PAN must be five capitals, four digits and one capital, ten
                    // characters in all. For example, ABCDE1234F matches, while abcde1234f and
                    // ABCD1234F do not.
                    Regex regexPAN = new Regex("^[A-Z]{5}[0-9]{4}[A-Z]{1}$");
                    if (!regexPAN.IsMatch(uTxtPANNo.Text.Trim()))
                    {
                        ShowWarning(string.Format("Invalid PAN Number."));
                        return false;
                    }
                    else if (!DistributorService.IsUniquePANNo(this.Id, uTxtPANNo.Text.Trim()))
                    {
                        // Looks up the other holder only to name its organization in the warning.
                        var distributor = DistributorService.GetByPANNo(uTxtPANNo.Text.Trim());
                        ShowWarning(string.Format("This PAN Number already exist for {0} party", distributor.OrganizationName));
                        return false;
                    }
                    return true;

                }
            }
        }
        /// <summary>
        /// Returns false when the service finds other distributors for the trimmed PIN. It does not
        /// show anything itself; Save shows the text it builds.
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                _validatePINMessage = new StringBuilder();
                var distributors = DistributorService.GetByPIN(this.Id, uTxtPostalAddressPIN.Text.Trim());
                if (distributors.Count > 0)
                {
                    // The organization names are joined with commas. Two matches named A and B
                    // give "This PIN Code already exist for A, B party".
                    var distrubutorNames = distributors.Select(r => r.OrganizationName).ToArray();
                    string nameString = string.Join(", ", distrubutorNames);
                    _validatePINMessage.AppendLine(string.Format("This PIN Code already exist for {0} party", nameString));
                    return false;
                }
                return true;
            }
        }
        /// <summary>
        /// Runs every field rule and appends one line per failure to a fresh _invalidMessage. It
        /// returns true only when nothing was appended, so all problems are reported together.
        /// </summary>
        private bool IsValid
        {
            get
            {
                _invalidMessage = new StringBuilder();

                //Validation for organization name
                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
                }
                //Validation for nature of entity
                if (uOptNatureOfEntity.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }

                //Validation for other nature of entity
                if (Convert.ToString(uOptNatureOfEntity.Value) == "Others" && string.IsNullOrEmpty(uTxtOtherNatureOfEntity.Text))
                {
                    _invalidMessage.AppendLine("Please specify others nature of entity.");
                }
                //Validation for representative name
                if (string.IsNullOrEmpty(uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }

                //Validation for representative type
                if (uOptRepresentativeType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select representative type.");
                }

                //Validation for junior sales executive
                if (uCmbJNR.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }
                //Validation for mobile no
                if (string.IsNullOrEmpty(uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }
                // Every PIN-free length check uses the trimmed text. An empty mobile number adds
                // both this line and the one above.
                if (uTxtMobileNo.Text.Trim().Length != 10)
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }
                //Validation for email
                if (string.IsNullOrEmpty(uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }
                if (uOptTypeOfLocation.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select type of location.");
                }
                if (string.IsNullOrEmpty(uTxtPostalAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street address.");
                }
                if (string.IsNullOrEmpty(uTxtPostalAddressPO.Text))
                {
                    _invalidMessage.AppendLine("Please enter post office.");
                }
                //Validation for post office district
                if (uCmbPostalAddressDistrict.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select district.");
                }
                //Validation for post office state
                if (uCmbPostalAddressState.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select state.");
                }
                //Validation for post office PIN code
                if (string.IsNullOrEmpty(uTxtPostalAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code.");
                }
                // The trimmed PIN must be exactly 6 characters. Only the length is checked here,
                // not whether the characters are digits.
                if (uTxtPostalAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                //Validation for has registered in GST
                if (uOptHasRegisteredGST.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select GST registered or not.");
                }
                else if (Convert.ToString(uOptHasRegisteredGST.Value) == "Yes")
                {
                    //Validation for GST No
                    if (string.IsNullOrEmpty(uTxtGSTNo.Text))
                    {
                        _invalidMessage.AppendLine("Please enter GST No.");
                    }
                    else
                    {
                        // A GST number is two digits, a ten-character PAN-shaped block, one
                        // character from 1-9 or A-Z, a literal Z, and one alphanumeric, fifteen
                        // characters in all. For example, 27ABCDE1234F1Z5 matches.
                        Regex regexGST = new Regex("^[0-9]{2}[A-Z]{5}[0-9]{4}[A-Z]{1}[1-9A-Z]{1}(Z)[0-9A-Z]{1}$");
                        if (!regexGST.IsMatch(uTxtGSTNo.Text.Trim()))
                        {
                            _invalidMessage.AppendLine(string.Format("Invalid GST No."));
                        }
                        else if (!DistributorService.IsUniqueGST(Id, uTxtGSTNo.Text.Trim()))
                        {
                            var distributor = DistributorService.GetByGSTNo(uTxtGSTNo.Text.Trim());
                            _invalidMessage.AppendLine(string.Format("This GST Number already exist for {0} party", distributor.OrganizationName));
                        }

                    }
                }

                //Validation for pesticide license no
                if (string.IsNullOrEmpty(uTxtPesticideLicenseNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter pesticide license no.");
                }
                //Validation for pesticide license validity
                if (uTxtPesticideLicenseValidUpto.Text == "__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter pesticide license validity");
                }
                if (!Common.ConvertToDate(uTxtPesticideLicenseValidUpto.Text).HasValue)
                {
                    _invalidMessage.AppendLine("Please enter valid pesticide license validity");
                }
                //Validation for authorized person name
                if (string.IsNullOrEmpty(uTxtAuthorizedPersonName.Text))
                {
                    _invalidMessage.AppendLine("Please enter authorized person name.");
                }
                //Validation for gender
                if (uOptAuthorizedPersonGender.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select gender.");
                }
                //Validation for date of birth
                if (uTxtDOB.Text == "//" || uTxtDOB.Text == "__/__/____" || string.IsNullOrEmpty(uTxtDOB.Text))
                {
                    _invalidMessage.AppendLine("Please enter date of birth.");
                }
                else
                {
                    // Expects dd/Mm/yyyy. For example, "05/03/1990" splits into 05, 03 and 1990,
                    // which are rebuilt as "1990-03-05" for TryParse.
                    DateTime date; string[] parts = uTxtDOB.Text.Split("/".ToCharArray());
                    // Text that is not exactly 10 characters long, or that has fewer than three
                    // slash-separated parts, is rejected before parsing.
                    if (uTxtDOB.Text.Length != 10 || parts.Length < 3)
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }
                    else if (!DateTime.TryParse(string.Format("{0}-{1}-{2}", parts[2], parts[1], parts[0]), out date))
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }
                    else if (Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(18) > DateTime.Today || Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(100) < DateTime.Today)
                    {
                        _invalidMessage.AppendLine("Age must between 18Yrs to 100Yrs.");
                    }
                }
                //Validation for relationship
                if (uOptAuthorizedPersonRelationship.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select relationship.");
                }

                //Validation for photo
                if (!lCMSFile[0].HasFile)
                {
                    _invalidMessage.AppendLine("Please select photo.");
                }

                //Validation of area of operation
                if (string.IsNullOrEmpty(uTxtAreaOfOperation.Text))
                {
                    _invalidMessage.AppendLine("Please enter area of operation.");
                }

                //Validation for PRIMARY Account Bank Name
                if (string.IsNullOrEmpty(uTxtPrimaryBankName.Text))
                {
                    _invalidMessage.AppendLine("Please enter name of bank.");
                }

                //Validation for PRIMARY Account Branch Name & Address
                if (string.IsNullOrEmpty(uTxtPrimaryBranchNameWithAddress.Text))
                {
                    _invalidMessage.AppendLine("Please enter branch name & address.");
                }
                //Validation for PRIMARY Account IFS Code
                if (string.IsNullOrEmpty(uTxtPrimaryIFSCode.Text))
                {
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }
                //Validation for PRIMARY Account No.
                if (string.IsNullOrEmpty(uTxtPrimaryAccountNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter account no.");
                }
                //Validation for PRIMARY Account Type
                if (uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }

                //Validation for has CC/OD
                if (uOptHasCCODBankFacility.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select CC/OD bank facility.");
                }
                else if (Convert.ToString(uOptHasCCODBankFacility.Value) == "Yes")
                {
                    //Validation for CC/OD bank name
                    if (string.IsNullOrEmpty(uTxtCCODBankName.Text))
                    {
                        _invalidMessage.AppendLine("Please enter name of bank of CC/OD.");
                    }
                    //Validation for CC/OD bank branch name
                    if (string.IsNullOrEmpty(uTxtCCODBranchNameWithAddress.Text))
                    {
                        _invalidMessage.AppendLine("Please enter branch name & address. of CC/OD");
                    }
                    //Validation for CC/OD limit
                    if (string.IsNullOrEmpty(uTxtCCODLimitInLakhs.Text))
                    {
                        _invalidMessage.AppendLine("Please enter approximate limit of CC/OD");
                    }
                }

                //Validation for Security deposite
                if (string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    _invalidMessage.AppendLine("Please enter security deposite.");
                }

                //Validation for Paid Through
                if (!string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    if (uOptPaidThrough.CheckedIndex == -1)
                    {
                        _invalidMessage.AppendLine("Please select security deposite paid through.");
                    }


                    // The first paid-through option requires a cheque number.
                    if (uOptPaidThrough.CheckedIndex == 0 && string.IsNullOrEmpty(uTxtChequeNo.Text))
                    {
                        _invalidMessage.AppendLine("Please enter cheque no. of security deposite.");
                    }
                }
                // For each of the two company values checked here, a specific lCMSFile entry,
                // chosen by index (11 or 9), must hold a file.
                if ((Instance)uCmbCompany.Value == Instance.UNIVERSAL_AGRO_CHEMICAL_INDUSTRIES &&
                    !lCMSFile[11].HasFile)
                    _invalidMessage.AppendLine("Please upload blank cheque for Northwind Farm Supplies.");
                if ((Instance)uCmbCompany.Value == Instance.SELRADEX_CROP_SCIENCE &&
                    !lCMSFile[9].HasFile)
                    _invalidMessage.AppendLine("Please upload blank cheque for SELRADEX Crop Science Private Ltd.");

                // Any appended line means failure. Save reads _invalidMessage afterwards to show
                // the details.
                if (_invalidMessage.ToString().Length > 0) return false;

                return true;
            }
        }


        /// <summary>
        /// Fills the company, executive, district and state combos. Each list gets a placeholder
        /// with value or ID 0 inserted at index 0, which the validators treat as no selection.
        /// </summary>
        void LoadAllCombo()
        {
            // The company list is built from the Instance enum values.
            var comapanies = Enumerator<Instance>.ToList();
            comapanies.Insert(0, new EnumItem() { Value = 0, Name = "-- Please Select --" });

            uCmbCompany.DataSource = comapanies;
            uCmbCompany.DisplayMember = "Name";
            uCmbCompany.ValueMember = "Value";
            uCmbCompany.DataBind();
            uCmbCompany.SelectedIndex = 0;

            // Only active executives of the employee type cast from EmployeeType.GIC are offered.
            var executives = EmployeeService.GetAllActiveByEmployeeTypeId((int)(EmployeeType.GIC));
            executives.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = executives;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            var districts = DistrictService.GetAllActive();
            districts.Insert(0, new selradex_district_master { ID = 0, Name = "--Please Select--" });

            uCmbPostalAddressDistrict.DataSource = districts;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            var states = StateService.GetAllActive();
            states.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });

            // Unlike the other combos, the state combo's SelectedIndex is not set here after
            // binding.
            uCmbPostalAddressState.DataSource = states;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();
        }

        /// <summary>
        /// Uploads every lCMSFile entry that has a local path to the URL stored under
        /// CMS_FILEUPLOAD_URL. It stores each reply's message and, on success, its path. It returns
        /// false and shows the collected messages if any picked file is left without a remote name.
        /// </summary>
        public bool UploadFiles(long DistributorID, string PANNo)
        {

            string uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");

            lCMSFile.ForEach(filetoupload =>
            {
                // Entries with no local path are skipped and keep whatever RemoteFileName they
                // already hold.
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    var url = new Uri(uploadUrl);
                    var response = UploadFile(url, DistributorID, PANNo, filetoupload);
                    filetoupload.Message = response.message;
                    // A reply with success not true clears RemoteFileName, and the check below
                    // uses that to flag the file as failed.
                    filetoupload.RemoteFileName = response.success == true ? response.path : string.Empty;
                }
            });

            // A failed entry is one that has a local path but an empty remote name after the loop.
            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {

                string[] errorMessage = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();

                // The error messages are shown together, one per line.
                string showMessage = string.Join("\n", errorMessage);

                ShowError(showMessage);
                return false;
            }
            return true;
        }


        /// <summary>
        /// Sends one file to the upload URL and parses the JSON reply into an UploadFileResponse.
        /// The target folder is the PAN, and the server-side name is built from the distributor ID
        /// and the file key.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, long DistributorID, string PANNo, CMSFile file)
        {
            // WebClient throws a WebException when the server returns an error status, and nothing
            // here catches it.
            using (WebClient client = new WebClient())
            {

                // Keeps the original extension. For example, ID 42 with key
                // AUTHORIZED_PERSON_PHOTO and C:\docs\me.jpg gives 42_AUTHORIZED_PERSON_PHOTO.jpg.
                var fileName = string.Format("{0}_{1}{2}", DistributorID, file.Key, Path.GetExtension(file.LocalFilePath));
                Dictionary<string, object> param = new Dictionary<string, object>();
                param.Add("targetpath", PANNo);
                param.Add("newfilename", fileName);
                // The "file" value is a local path, which GetMultipartFormData replaces with the
                // file's bytes.
                param.Add("file", file.LocalFilePath);

                // The boundary is 28 dashes followed by the current tick count in hex, so it
                // differs between calls.
                var boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                var formData = GetMultipartFormData(param, boundary, fileName);

                // The boundary in this header has to match the one written into the body, or the
                // server cannot split the parts.
                client.Headers.Add("Content-Type: multipart/form-data;boundary=" + boundary);
                byte[] resBytes = client.UploadData(url, "POST", formData);
                var response = Encoding.UTF8.GetString(resBytes);
                return JsonConvert.DeserializeObject<UploadFileResponse>(response);
            }
        }
        /// <summary>
        /// Builds a multipart/form-data body in memory. The "file" key is written as a file part
        /// named after newFileName, whose bytes are read from the path held in its value. Every
        /// other key is written as a plain text field.
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string newFileName)
        {
            using (Stream formDataStream = new System.IO.MemoryStream())
            {
                bool needsCRLF = false;

                foreach (var param in postParameters)
                {
                    // Add a CRLF to allow multiple parameters to be added.
                    // Skip it on the first parameter, add it to subsequent parameters.
                    if (needsCRLF)
                        formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));

                    // Every part after the first is preceded by a CRLF, which separates it from
                    // the previous part's content.
                    needsCRLF = true;

                    if (param.Key == "file")
                    {
                        // The filename sent is the new server-side name, not the local one, and
                        // the content type is always application/octet-stream.
                        string headerTemplate = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n", boundary, param.Key, newFileName, "application/octet-stream");
                        formDataStream.Write(encoding.GetBytes(headerTemplate), 0, encoding.GetByteCount(headerTemplate));
                        // The whole file is read into memory, so the body is at least as large as
                        // the file.
                        byte[] fileBytes = File.ReadAllBytes((string)param.Value);
                        formDataStream.Write(fileBytes, 0, fileBytes.Length);
                    }
                    else
                    {
                        string postData = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"\r\n\r\n{2}", boundary, param.Key, param.Value);
                        formDataStream.Write(encoding.GetBytes(postData), 0, encoding.GetByteCount(postData));
                    }
                }

                // The closing boundary ends with two dashes, which marks the end of the multipart
                // body.
                string footer = "\r\n--" + boundary + "--\r\n";
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

                // Writing leaves the stream at its end, so it is rewound before the bytes are
                // copied out.
                formDataStream.Position = 0;
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();

                return formData;
            }

        }
    }
}
