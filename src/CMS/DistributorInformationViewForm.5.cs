/*
 * Windows Forms handlers and helpers for the distributorship form, which is split across several
 * tabs. Cascading combo handlers fill the state from the chosen district and narrow the executive
 * lists step by step. Navigation buttons move between tabs and refresh the existing-distributor
 * option from the PAN. Validation properties collect messages into shared StringBuilder fields for
 * the caller to show. Entries in lCMSFile record local paths that UploadFiles posts as multipart
 * requests and then replaces with server paths. SendMail builds its message from configured
 * templates and deletes the attachment once it has been sent.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinTabControl;
using Newtonsoft.Json;
using SS.Services;
using SS.ServerData;
using SS.Utils;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Keeps the state combo consistent with the chosen district, so the user never picks the
        /// state by hand in this flow.
        /// </summary>
        private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            // Resets the state to the placeholder first. If the district goes back to "--Please
            // Select--" or its lookup returns null, the state is left unselected, not stale.
            this.uCmbPostalAddressState.SelectedIndex = 0;

            if (this.uCmbPostalAddressDistrict.SelectedIndex > 0)
            {
                // The combo's value member is the district id, which Convert.ToInt64 turns from an
                // object into a long for the lookup.
                swarna_district_master district = DistrictService.GetById(Convert.ToInt64(this.uCmbPostalAddressDistrict.Value));

                if (district != null)
                {
                    // StateID is nullable, and .Value is read directly. The state combo's value
                    // member must hold the same ids.
                    this.uCmbPostalAddressState.Value = district.StateID.Value;
                }
            }
        }

        /// <summary>
        /// Reloads uCmbSNR with active executives linked to the selected uCmbGIC entry. The three
        /// numeric arguments are passed as they stand.
        /// </summary>
        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            List<Executive> GICList = EmployeeService.GetAllActiveByEmployeeId(2, 2, 1, Convert.ToInt64(this.uCmbGIC.Value));

            // Adds a placeholder with ID 0 at index 0. Every selection check in this form treats
            // index 0 as "nothing chosen", so that check depends on this insert.
            GICList.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });

            this.uCmbSNR.DataSource = GICList;
            this.uCmbSNR.DisplayMember = "Name";
            this.uCmbSNR.ValueMember = "ID";
            this.uCmbSNR.DataBind();
            // Selects the placeholder, which clears any earlier choice that may not belong to the
            // new list.
            this.uCmbSNR.SelectedIndex = 0;
        }

        /// <summary>
        /// Does the same for the next level down, filling uCmbJNR from the chosen uCmbSNR. IsValid
        /// then requires a real uCmbJNR choice at an index above 0.
        /// </summary>
        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            List<Executive> JNRList = EmployeeService.GetAllActiveByEmployeeId(3, 2, 2, Convert.ToInt64(this.uCmbSNR.Value));

            JNRList.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });

            this.uCmbJNR.DataSource = JNRList;
            this.uCmbJNR.DisplayMember = "Name";
            this.uCmbJNR.ValueMember = "ID";
            this.uCmbJNR.DataBind();
            this.uCmbJNR.SelectedIndex = 0;
        }

        /// <summary>
        /// Turns on all four navigation buttons, then turns off the ones that would leave the tab
        /// range. With 12 tabs, index 0 turns off First and Previous, and index 11 turns off Next
        /// and Last. With a single tab, all four are turned off.
        /// </summary>
        private void uTabControlDistributorship_SelectedTabChanged(object sender, SelectedTabChangedEventArgs e)
        {
            this.uBtnFirst.Enabled = true;
            this.uBtnPrevious.Enabled = true;
            this.uBtnNext.Enabled = true;
            this.uBtnLast.Enabled = true;

            if (this.uTabControlDistributorship.SelectedTab.Index == 0)
            {
                this.uBtnFirst.Enabled = false;
                this.uBtnPrevious.Enabled = false;
            }

            if (this.uTabControlDistributorship.SelectedTab.Index == this.uTabControlDistributorship.Tabs.Count - 1)
            {
                this.uBtnNext.Enabled = false;
                this.uBtnLast.Enabled = false;
            }
        }

        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            // Jumps straight to tab 0. The SelectedTabChanged handler then updates the button
            // states.
            this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[0];
        }

        /// <summary>
        /// Works out the existing-distributor option from the trimmed PAN before showing the last
        /// tab, so that tab shows a current Yes/No.
        /// </summary>
        private void uBtnLast_Click(object sender, EventArgs e)
        {
            if (CommonService.IfExistingCustomerOfUACI(this.uTxtPANNo.Text.Trim()))
            {
                this.uOptExistingDistributorOfUACI.Value = "Yes";
            }
            else
            {
                this.uOptExistingDistributorOfUACI.Value = "No";
            }

            this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.Tabs.Count - 1];
        }

        /// <summary>
        /// The index guard means a click on the first tab does nothing, even if the button is still
        /// enabled.
        /// </summary>
        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            if (this.uTabControlDistributorship.SelectedTab.Index > 0)
            {
                this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.SelectedTab.Index - 1];
            }
        }

        /// <summary>
        /// Leaving tab index 10 refreshes the existing-distributor option from the PAN, the same
        /// way uBtnLast_Click does. After that, the form moves forward one tab unless it is already
        /// on the last one. For example, index 10 goes to 11.
        /// </summary>
        private void uBtnNext_Click(object sender, EventArgs e)
        {
            if ((int)this.uTabControlDistributorship.SelectedTab.Index == 10)
            {
                if (CommonService.IfExistingCustomerOfUACI(this.uTxtPANNo.Text.Trim()))
                {
                    this.uOptExistingDistributorOfUACI.Value = "Yes";
                }
                else
                {
                    this.uOptExistingDistributorOfUACI.Value = "No";
                }
            }

            if (this.uTabControlDistributorship.SelectedTab.Index < this.uTabControlDistributorship.Tabs.Count - 1)
            {
                this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.SelectedTab.Index + 1];
            }
        }

        /// <summary>
        /// Lets the user pick the authorized person's photo, previews it, and records its path for
        /// upload.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoBrowse_Click(object sender, EventArgs e)
        {
            OpenFileDialog fileDialog = new OpenFileDialog();

            if (fileDialog.ShowDialog() != DialogResult.Cancel)
            {
                this.uTxtAuthorizedPersonPhoto.Text = fileDialog.FileName;

                try
                {
                    // Image.FromFile throws OutOfMemoryException when the file is not in an image
                    // format it can read. That is why this exception, and only this one, is caught
                    // here.
                    this.uPicAuthorizedPersonPhoto.Image = Image.FromFile(this.uTxtAuthorizedPersonPhoto.Text);
                }
                catch (OutOfMemoryException)
                {
                    // Clears the path and returns before lCMSFile is updated, so a rejected file
                    // is never queued for upload.
                    this.uTxtAuthorizedPersonPhoto.Text = string.Empty;
                    ShowWarning("Please select a valid image file.");
                    return;
                }

                // Stores the path on the "AUTHORIZED_PERSON_PHOTO" entry. UploadFiles later
                // uploads any entry whose LocalFilePath is non-empty.
                this.lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = this.uTxtAuthorizedPersonPhoto.Text;
            }
        }

        /// <summary>
        /// Clears both the local path and the remote file name on the photo entry. This way,
        /// nothing is uploaded and any server path kept earlier is dropped as well.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoRemove_Click(object sender, EventArgs e)
        {
            this.uTxtAuthorizedPersonPhoto.Text = string.Empty;
            this.uPicAuthorizedPersonPhoto.Image = null;
            this.lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = string.Empty;
            this.lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").RemoteFileName = string.Empty;
        }

        /// <summary>
        /// One handler serves several file editors. Each editor's Tag holds the key of its lCMSFile
        /// entry, so the Tag must match an entry's Key. Any button key other than "Browse" or
        /// "Remove" is ignored.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case "Browse":
                    OpenFileDialog fileDialog = new OpenFileDialog();

                    if (fileDialog.ShowDialog() != DialogResult.Cancel)
                    {
                        ((UltraTextEditor)sender).Text = fileDialog.FileName;
                        // Records the chosen path on the matching entry. A Cancel in the dialog
                        // leaves both the editor and the entry unchanged.
                        this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = fileDialog.FileName;
                    }
                    break;
                case "Remove":
                    ((UltraTextEditor)sender).Text = string.Empty;
                    // As with the photo, both LocalFilePath and RemoteFileName are cleared, so the
                    // document is neither uploaded nor kept from an earlier upload.
                    this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
            }
        }

        private string RejectionReason { get; set; }

        /// <summary>
        /// Checks the PAN and shows a warning at the first failure. Reading this property therefore
        /// has a visible side effect.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                // The emptiness check uses the untrimmed text. Text made only of spaces passes
                // here and then fails the pattern below.
                if (string.IsNullOrEmpty(this.uTxtPANNo.Text))
                {
                    ShowWarning("Please enter permanent account no.");
                    return false;
                }

                // Requires five uppercase letters, four digits and one uppercase letter at the end
                // of the trimmed text. For example, ABCDE1234F matches and abcde1234f does not.
                Regex regex = new Regex(@"([A-Z]){5}([0-9]){4}([A-Z]){1}$");
                if (!regex.IsMatch(this.uTxtPANNo.Text.Trim()))
                {
                    ShowWarning(string.Format("Invalid PAN Number."));
                    return false;
                }

                //Check PAN 
                if (!DistributorshipService.IsUnique(Id, this.uTxtPANNo.Text.Trim()))
                {
                    // Passing Id to IsUnique keeps the record being edited from clashing with
                    // itself. When another record does hold the PAN, it is fetched only so its
                    // organization name can go in the warning.
                    cms_distributorship_header distributorship = DistributorshipService.GetByPANNo(this.uTxtPANNo.Text.Trim());

                    ShowWarning(string.Format("This PAN Number already exist for {0} party", distributorship.OrganizationName));
                    return false;
                }

                return true;
            }
        }

        /// <summary>
        /// Unlike IsValidPAN, this shows nothing. It writes its message into _validatePINMessage
        /// for the caller to show.
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                // A new builder on each read means a message from an earlier check never carries
                // over.
                _validatePINMessage = new StringBuilder();

                // Passes Id, like the PAN check, so the record being edited is not counted among
                // the other distributorships with the same PIN.
                List<cms_distributorship_header> distributorships = DistributorshipService.GetByPIN(Id, this.uTxtPostalAddressPIN.Text.Trim());

                if (distributorships.Count > 0)
                {
                    string[] organizationNames = distributorships.Select(r => r.OrganizationName).ToArray();
                    // Names every conflicting party. For example, two matches named A and B give
                    // "A, B" in the message.
                    string organizationName = String.Join(", ", organizationNames);

                    _validatePINMessage.AppendLine(string.Format("This PIN Code already exist for {0} party", organizationName));
                    return false;
                }
                return true;
            }
        }

        /// <summary>
        /// Runs every check and adds one line per failure to _invalidMessage, instead of stopping
        /// at the first, so the user sees all problems at once. It returns true only when no line
        /// was added.
        /// </summary>
        private bool IsValid
        {
            get
            {
                _invalidMessage = new StringBuilder();

                #region General Information
                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
                }

                if (this.uOptTypeOfLocation.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select type of location.");
                }

                if (string.IsNullOrEmpty(this.uTxtPostalAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street address.");
                }

                if (string.IsNullOrEmpty(this.uTxtPostalAddressPO.Text))
                {
                    _invalidMessage.AppendLine("Please enter post office.");
                }

                if (!(this.uCmbPostalAddressDistrict.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select district.");
                }

                if (!(this.uCmbPostalAddressState.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select state.");
                }

                if (string.IsNullOrEmpty(this.uTxtPostalAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code.");
                }

                // Together with the TryParse below, this requires a six-character PIN made only of
                // digits. An empty PIN adds three messages: the empty check, the length check and
                // the parse check.
                if (this.uTxtPostalAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                int pin;
                if (!int.TryParse(this.uTxtPostalAddressPIN.Text, out pin))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                if (this.uOptNatureOfEntity.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }

                // The free-text nature of entity is required only when the "Others" option is
                // chosen.
                if (Convert.ToString(this.uOptNatureOfEntity.Value) == "Others" && string.IsNullOrEmpty(this.uTxtOtherNatureOfEntity.Text))
                {
                    _invalidMessage.AppendLine("Please specify others nature of entity.");
                }

                if (string.IsNullOrEmpty(this.uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }

                if (this.uOptRepresentativeType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select representative type.");
                }

                if (string.IsNullOrEmpty(this.uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }

                if (this.uTxtMobileNo.Text.Trim().Length != 10)
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }

                if (string.IsNullOrEmpty(this.uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }

                if (this.uOptHasRegisteredGST.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select GST registered or not.");
                }

                if (string.IsNullOrEmpty(this.uTxtSeedLicenseNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter seeds license no.");
                }

                // This mask text is what the editor shows when no date has been typed.
                // ConvertToDate below also rejects dates that are only partly typed or invalid.
                if (this.uTxtSeedLicenseValidUpto.Text == "__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter seeds license validity");
                }

                if (!Common.ConvertToDate(this.uTxtSeedLicenseValidUpto.Text).HasValue)
                {
                    _invalidMessage.AppendLine("Please enter valid seeds license validity");
                }
                #endregion

                #region Allocation Engine
                // Only the last level of the executive chain is required. Index 0 is the
                // placeholder inserted by the ValueChanged handlers.
                if (!(this.uCmbJNR.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }
                #endregion

                #region Other Information
                if (string.IsNullOrEmpty(this.uTxtAuthorizedPersonName.Text))
                {
                    _invalidMessage.AppendLine("Please enter authorized person name.");
                }

                if (this.uOptAuthorizedPersonGender.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select gender.");
                }

                if (this.uOptAuthorizedPersonRelationship.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select relationship.");
                }

                // The photo message depends on the first entry in lCMSFile. The order of that list
                // therefore matters to this check.
                if (!this.lCMSFile[0].HasFile)
                {
                    _invalidMessage.AppendLine("Please select photo.");
                }
                #endregion

                #region Business Details
                if (this.uOptIsExistingDistributorOfFieldCrops.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in field crops.");
                }

                if (this.uOptIsExistingDistributorOfVegetable.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in vegetable.");
                }

                if (this.uOptHasOtherAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses related to agriculture.");
                }

                if (this.uOptHasNonAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses not related to agriculture.");
                }

                // At least one row must be present in the coming-year sales plan grid.
                if (this.ugCommingYearSalesPlan.Rows.Count <= 0)
                {
                    _invalidMessage.AppendLine("Please enter atleast one sales plan for coming year.");
                }

                if(String.IsNullOrEmpty(this.uTxtAreaOfOperation.Text))
                {
                    _invalidMessage.AppendLine("Please enter area of operation.");
                }
                #endregion

                #region Bank & Others
                if (string.IsNullOrEmpty(this.uTxtPreferredTransporterOrCourier.Text))
                {
                    _invalidMessage.AppendLine("Please enter preferred transporter/courier.");
                }

                if (string.IsNullOrEmpty(this.uTxtPrimaryBankName.Text))
                {
                    _invalidMessage.AppendLine("Please enter name of bank.");
                }

                if (string.IsNullOrEmpty(this.uTxtPrimaryBranchNameWithAddress.Text))
                {
                    _invalidMessage.AppendLine("Please enter branch name & address.");
                }

                if (string.IsNullOrEmpty(this.uTxtPrimaryIFSCode.Text))
                {
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }

                if (string.IsNullOrEmpty(this.uTxtPrimaryAccountNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter account no.");
                }

                if (this.uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }

                if (this.uOptHasCCODBankFacility.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select CC/OD bank facility.");
                }

                if (string.IsNullOrEmpty(this.uTxtSecurityDeposite.Text))
                {
                    _invalidMessage.AppendLine("Please enter security deposite.");
                }

                decimal securityDeposite;
                if (!decimal.TryParse(this.uTxtSecurityDeposite.Text, out securityDeposite))
                {
                    _invalidMessage.AppendLine("Please enter valid security deposite.");
                }

                if (this.uOptIsOfficeOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the Ofﬁce/Shop owned by the distributor.");
                }

                if (this.uOptIsGodownOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the godown owned by the distributor.");
                }

                if (this.uOptHasLandPercel.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any land parcels.");
                }

                if (this.uOptHasHouseProperty.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any house property.");
                }

                // The renewal application file is required only when the renewal option's value is
                // "Yes".
                if (Convert.ToString(this.uOptSeedsLicenseRenewalApplied.Value) == "Yes" && string.IsNullOrEmpty(this.uTxtSeedsLicenseRenewalFile.Text))
                {
                    _invalidMessage.AppendLine("Please select seeds license renewal application.");
                }

                // Justification is required only for a requested credit limit above zero.
                // Convert.ToDecimal reads the editor's Value, not its Text.
                if (Convert.ToDecimal((this.uTxtRequiredCreditLimit.Value)) > 0 && string.IsNullOrEmpty(this.uTxtRequesterJustification.Text))
                {
                    _invalidMessage.AppendLine("Please enter requester justification.");
                }
                #endregion

                if (_invalidMessage.ToString().Length > 0)
                    return false;

                return true;
            }
        }

        /// <summary>
        /// Merges the four crop lists into one list. Union drops items that compare equal under the
        /// type's default equality, so an item that appears in more than one list shows up once.
        /// </summary>
        private List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivated
        {
            get
            {
                return lDistributorshipFieldcropsCultivatedPaddy.Union(lDistributorshipFieldcropsCultivatedWheat).Union(lDistributorshipFieldcropsCultivatedMustard).Union(lDistributorshipFieldcropsCultivatedMaize).ToList();
            }
        }

        /// <summary>
        /// Uploads every lCMSFile entry that has a local path. It returns false, after showing the
        /// server messages, if any of those uploads failed.
        /// </summary>
        public bool UploadFiles()
        {
            // The URL is read from configuration once for the whole batch, not once per file.
            string uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");

            lCMSFile.ForEach((filetoupload) =>
            {
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    Uri uploadUri = new Uri(uploadUrl);

                    UploadFileResponse response = UploadFile(uploadUri, uTxtPANNo.Text, filetoupload);

                    filetoupload.Message = response.message;
                    // On success, the server path replaces RemoteFileName. On failure, the name is
                    // emptied, which is how failed entries are found below.
                    filetoupload.RemoteFileName = response.success ? response.path : string.Empty;
                }
            });

            // A failed entry is one that has a local path but no remote name. For example, if two
            // files are posted and one fails, one message is shown and the method returns false.
            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                string[] messages = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();
                string message = String.Join("\n", messages);

                ShowError(message);
                return false;
            }
            else
                return true;
        }

        /// <summary>
        /// Posts one file as multipart form data, along with a "targetpath" field holding the PAN.
        /// The server's JSON reply is read into UploadFileResponse.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, string PANNo, CMSFile file)
        {
            using (WebClient wc = new WebClient())
            {
                Dictionary<string, object> postParameters = new Dictionary<string, object>();
                postParameters.Add("targetpath", PANNo);
                postParameters.Add("file", file.LocalFilePath);
                // The boundary ends in the current tick count in hexadecimal, so it changes from
                // call to call.
                string formDataBoundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                // The file key becomes the upload file name. For example, key
                // AUTHORIZED_PERSON_PHOTO with local file me.jpg is sent as
                // AUTHORIZED_PERSON_PHOTO.jpg.
                byte[] formData = GetMultipartFormData(postParameters, formDataBoundary, file.Key);

                // The same boundary must be named in this header and used inside the body, or the
                // server cannot split the parts.
                wc.Headers.Add("Content-Type: multipart/form-data;boundary=" + formDataBoundary);
                // Any HTTP error status makes UploadData throw, so such a failure does not reach
                // the success/message handling in UploadFiles.
                byte[] bytes = wc.UploadData(url, "POST", formData);
                string response = System.Text.Encoding.UTF8.GetString(bytes);

                var responseObject = JsonConvert.DeserializeObject<UploadFileResponse>(response);

                return responseObject;
            }
        }

        /// <summary>
        /// Writes each parameter as a part in the dictionary's enumeration order, using the form's
        /// encoding field for all text. The "file" parameter is treated as a local path, and that
        /// file's bytes are written as the part body.
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string CMSFileKey)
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

                    // From the second part on, a CRLF comes before the next boundary line, ending
                    // the previous part's content.
                    needsCRLF = true;

                    if (param.Key == "file")
                    {
                        string header = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n",
                            boundary, param.Key, CMSFileKey + Path.GetExtension((string)param.Value), "application/octet-stream");

                        formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));
                        // Reads the whole file into memory at once. A missing or locked file
                        // throws here and stops the upload.
                        byte[] arr = File.ReadAllBytes((string)param.Value);
                        formDataStream.Write(arr, 0, arr.Length);
                    }
                    else
                    {
                        var postData = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"\r\n\r\n{2}",
                            boundary,
                            param.Key,
                            param.Value);
                        formDataStream.Write(encoding.GetBytes(postData), 0, encoding.GetByteCount(postData));
                    }
                }

                // Add the end of the request.  Start with a newline
                string footer = "\r\n--" + boundary + "--\r\n";
                // The closing boundary, ending in "--", marks the end of the multipart body.
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

                // Dump the Stream into a byte[]
                formDataStream.Position = 0;
                // Copies the stream from position 0 into an array of its full length.
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();

                return formData;
            }
        }

        /// <summary>
        /// Sends the approval email built from configured templates, with the named fields filled
        /// in.
        /// </summary>
        private void SendMail(string OrganizationName, string District, string State, string GroupIncharge, string Senior, string Junior,string AttachmentFile)
        {
            // All SMTP settings come from configuration on each call. A missing or malformed port
            // or SSL value makes the conversions throw.
            string SMTPServer = ConfigurationService.GetValueByKey("SMTP_SERVER");
            int SMTPPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            bool SMTPSSL = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            string SMTPUser = ConfigurationService.GetValueByKey("SMTP_USER");
            string SMTPPassword = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            string SMTPMailFrom = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            string CMSMailTo = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            string subject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT");
            string body = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY");

            // The subject template uses placeholder {0} for the organization name.
            subject = string.Format(subject, OrganizationName);
            // The body template uses placeholders {0} to {5} in the order organization, district,
            // state, group in-charge, senior, junior.
            body = string.Format(body, OrganizationName, District, State, GroupIncharge, Senior, Junior);

            // CMS_MAIL_TO may hold several addresses separated by commas.
            bool result = EmailHelper.SendMail(SMTPServer, SMTPPort, SMTPSSL, SMTPUser, SMTPPassword, SMTPMailFrom, CMSMailTo.Split(",".ToArray()), subject, body, AttachmentFile);

            // The attachment is deleted only after a successful send. After a failure, the file
            // stays on disk.
            if (!result)
            {
                ShowError("Email does not send due to some error");
            }
            else
            {
                File.Delete(AttachmentFile);
            }
        }
    }
}
