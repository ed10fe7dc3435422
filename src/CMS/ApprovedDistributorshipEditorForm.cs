/*
 * Edits an approved distributorship record, then saves it and reports the changes by email. Saving
 * runs checks in a fixed order: PAN checks that warn the user themselves, then IsValid collecting
 * field messages into _invalidMessage, then a PIN duplicate check the user may override.
 * UploadFiles next sends each chosen local file as a multipart POST and writes the returned server
 * path into lCMSFile. The save call reads lCMSFile[0] and lCMSFile[1] for their stored names. The
 * browse and remove handlers only change lCMSFile entries, so a file reaches the server when Save
 * runs.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;
using Newtonsoft.Json;
using SS.Services;
using SS.ServerData;
using SS.Utils;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace CMS
{
    public partial class ApprovedDistributorshipEditorForm : BaseForm
    {
        private void uBtnSave_Click(object sender, EventArgs e)
        {
            // IsValidPAN shows its own warning, so it returns without a message here. IsValid
            // fills _invalidMessage as a side effect of being read, which is why the message is
            // read only after the check.
            if (!IsValidPAN)
                return;
            else if (!IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
                return;
            }
            else if (!IsValidPIN)
            {
                // A shared PIN does not block the save; it only asks, and any answer other than
                // Yes stops the save before any upload.
                if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes)
                    return;
            }

            // distributorship stays null unless the update call below runs and returns a record,
            // and a null here leads to the error branch.
            cms_distributorship_header distributorship = null;
            var message = "Information does not save due to error.";

            // Uploading must come first because the save call reads RemoteFileName from
            // lCMSFile[0] and lCMSFile[1]. A failed upload stops the save, and UploadFiles has
            // already shown the reason.
            if (!UploadFiles())
                return;

            // The record is written only when Id has a value; without one, distributorship stays
            // null and the error message is shown.
            if (Id != null)
            {
                // "SelectedIndex > 0 == false" parses as (SelectedIndex > 0) == false. District
                // and JNR pass null at index 0 or -1, and state passes null only at -1, so state
                // index 0 sends its value. Convert.ToDecimal turns a null editor value into 0.
                distributorship = DistributorshipService.SaveOrUpdate(Id.Value, uTxtOrganizationName.Text, Convert.ToString(uOptTypeOfLocation.Value), uTxtPostalAddressStreet.Text, uTxtPostalAddressPO.Text, uCmbPostalAddressDistrict.SelectedIndex > 0 == false ? (long?)null : (long)uCmbPostalAddressDistrict.Value, uCmbPostalAddressState.SelectedIndex > -1 == false ? (long?)null : (long)uCmbPostalAddressState.Value, uTxtPostalAddressPIN.Text, Convert.ToString(uOptNatureOfEntity.Value), uTxtOtherNatureOfEntity.Text, uTxtRepresentativeName.Text, Convert.ToString(uOptRepresentativeType.Value), uTxtOfficeNo.Text, uTxtResidenceNo.Text, uTxtMobileNo.Text, uTxtWhatsAppNo.Text, uTxtEmail.Text, Convert.ToString(uOptCommunicationMode.Value), uTxtPANNo.Text, Convert.ToString(uOptHasRegisteredGST.Value), Convert.ToString(uOptHasCompositeGST.Value), uTxtGSTNo.Text, uTxtSeedLicenseNo.Text, uTxtSeedLicenseValidUpto.Text.ConvertToDate(), uTxtSeedLicenseIssuedBy.Text, Convert.ToString(lCMSFile[0].RemoteFileName), uTxtAuthorizedPersonName.Text, Convert.ToString(uOptAuthorizedPersonGender.Value), Convert.ToString(uOptAuthorizedPersonRelationship.Value), uTxtAreaOfOperation.Text, uTxtPreferredTransporterOrCourier.Text, uTxtPrimaryBankName.Text, uTxtPrimaryBranchNameWithAddress.Text, uTxtPrimaryIFSCode.Text, uTxtPrimaryAccountNo.Text, Convert.ToString(uOptPrimaryAccountType.Value), Convert.ToString(uOptHasCCODBankFacility.Value), uTxtCCODBankName.Text, uTxtCCODBranchNameWithAddress.Text, Convert.ToDecimal(uTxtCCODLimitInLakhs.Value), Convert.ToDecimal(uTxtSecurityDeposite.Value), Convert.ToString(uOptPaidThrough.Value), uTxtChequeNo.Text, Convert.ToString(uOptSeedsLicenseRenewalApplied.Value), Convert.ToString(lCMSFile[1].RemoteFileName), Convert.ToString(uOptBlankCheque3Leaf.Value), uCmbJNR.SelectedIndex > 0 == false ? (long?)null : (long)uCmbJNR.Value);

                message = "Information saved successfully.";
            }

            if (distributorship != null)
            {
                ShowInformation(message);
                // Changes are read back from the service after the save. An empty list sends no
                // email.
                var changes = DistributorshipService.GetLatestChangesById(distributorship.ID);
                if (changes.Count > 0)
                {
                    SendMail(distributorship.OrganizationName, changes);
                }
                // Opener is cast to ApprovedDistributorshipViewForm, so this form must be opened
                // from that view for the grid refresh to work.
                if (Opener != null)
                    ((ApprovedDistributorshipViewForm)Opener).BindGridView();

                Close();
            }
            else
            {
                message = "Information does not save due to error.";
                ShowError(message);
            }
        }

        private void uBtnAuthorizedPersonPhotoBrowse_Click(object sender, EventArgs e)
        {
            // Cancel leaves the text box, picture and lCMSFile entry unchanged.
            OpenFileDialog ofdResume = new OpenFileDialog();
            if (ofdResume.ShowDialog() != DialogResult.Cancel)
            {
                uTxtAuthorizedPersonPhoto.Text = ofdResume.FileName;
                uPicAuthorizedPersonPhoto.Image = Image.FromFile(uTxtAuthorizedPersonPhoto.Text);
                // Only LocalFilePath changes here. RemoteFileName keeps its earlier value until
                // UploadFiles replaces it with the new server path on the next save.
                lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = uTxtAuthorizedPersonPhoto.Text;
            }
        }

        private void uBtnAuthorizedPersonPhotoRemove_Click(object sender, EventArgs e)
        {
            uTxtAuthorizedPersonPhoto.Text = string.Empty;
            uPicAuthorizedPersonPhoto.Image = null;
            // Clearing LocalFilePath makes UploadFiles skip this entry, and clearing
            // RemoteFileName makes the save send an empty photo name.
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = string.Empty;
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").RemoteFileName = string.Empty;
        }

        /// <summary>
        /// One handler serves every file editor. Each editor's Tag holds the Key of its lCMSFile
        /// entry, so browse and remove act on the matching entry.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case "Browse":
                    OpenFileDialog ofdResume = new OpenFileDialog();
                    if (ofdResume.ShowDialog() != DialogResult.Cancel)
                    {
                        ((UltraTextEditor)sender).Text = ofdResume.FileName;
                        // As with the photo, only the local path is set; the upload happens on
                        // save.
                        lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = ofdResume.FileName;
                    }
                    break;
                case "Remove":
                    ((UltraTextEditor)sender).Text = string.Empty;
                    // Both names are cleared so the entry is neither uploaded nor saved with a
                    // stale server name.
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
                default: break;
            }
        }

        /// <summary>
        /// The PAN is checked against the pattern and for uniqueness. Each failure shows its own
        /// warning, so the caller only returns on false.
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
                    // The pattern is anchored only at the end, so it checks the last ten
                    // characters: five uppercase letters, four digits, one uppercase letter. For
                    // example "ABCDE1234F" matches and "abcde1234f" does not.
                    Regex regex = new Regex(@"([A-Z]){5}([0-9]){4}([A-Z]){1}$");
                    if (!regex.IsMatch(uTxtPANNo.Text.Trim()))
                    {
                        ShowWarning($"Invalid PAN Number.");
                        return false;
                    }
                    else if (!DistributorshipService.IsUnique(Id, uTxtPANNo.Text.Trim()))
                    {
                        var distributorship = DistributorshipService.GetByPANNo(uTxtPANNo.Text.Trim());
                        ShowWarning($"This PAN Number already exist for {distributorship.OrganizationName} party");
                        return false;
                    }

                    return true;
                }
            }
        }

        private bool IsValidPIN
        {
            get
            {
                // The builder is rebuilt on each read so a question from an earlier save does not
                // carry over.
                _validatePINMessage = new StringBuilder();
                // Id is passed so the record being edited is not counted against itself. Any other
                // records with this PIN are listed by name, for example "A, B".
                var distributorships = DistributorshipService.GetByPIN(Id, uTxtPostalAddressPIN.Text.Trim());
                if (distributorships.Count > 0)
                {
                    var orgName = distributorships.Select(r => r.OrganizationName).ToArray();
                    var strOrgName = string.Join(", ", orgName);
                    _validatePINMessage.AppendLine($"This PIN Code already exist for {strOrgName} party");
                    return false;
                }

                return true;
            }
        }

        /// <summary>
        /// Every check runs and adds a line, so the user sees all missing fields at once. Some
        /// inputs add several lines: an empty PIN adds the empty, length and number messages.
        /// </summary>
        private bool IsValid
        {
            get
            {
                _invalidMessage = new StringBuilder();
                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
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

                if (!(uCmbPostalAddressDistrict.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select district.");
                }

                if (!(uCmbPostalAddressState.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select state.");
                }

                if (string.IsNullOrEmpty(uTxtPostalAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code.");
                }
                // Length is counted after trimming, while TryParse below reads the untrimmed text.
                // "12 456" has length 6 but fails to parse.
                if (!(uTxtPostalAddressPIN.Text.Trim().Length == 6))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                if (!int.TryParse(uTxtPostalAddressPIN.Text, out int n))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                if (uOptNatureOfEntity.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }

                if (Convert.ToString(uOptNatureOfEntity.Value) == "Others" && string.IsNullOrEmpty(uTxtOtherNatureOfEntity.Text))
                {
                    _invalidMessage.AppendLine("Please specify others nature of entity.");
                }

                if (string.IsNullOrEmpty(uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }
                if (uOptRepresentativeType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select representative type.");
                }

                if (string.IsNullOrEmpty(uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }
                // The mobile number is checked only for exactly ten characters after trimming;
                // digits are not checked.
                if (!(uTxtMobileNo.Text.Trim().Length == 10))
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }

                if (string.IsNullOrEmpty(uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }

                if (uOptHasRegisteredGST.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select GST registered or not.");
                }

                if (string.IsNullOrEmpty(uTxtSeedLicenseNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter seeds license no.");
                }

                // "__/__/____" is the untouched mask text. The date must also convert through
                // ConvertToDate.
                if (uTxtSeedLicenseValidUpto.Text == "__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter seeds license validity");
                }
                if (!uTxtSeedLicenseValidUpto.Text.ConvertToDate().HasValue)
                {
                    _invalidMessage.AppendLine("Please enter valid seeds license validity");
                }

                if (!(uCmbJNR.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }

                // The authorized person checks form one else-if chain, so only the first missing
                // item is reported. The photo in lCMSFile[0] is checked only after name, gender
                // and relationship are all set.
                if (string.IsNullOrEmpty(uTxtAuthorizedPersonName.Text))
                {
                    _invalidMessage.AppendLine("Please enter authorized person name.");
                }
                else if (uOptAuthorizedPersonGender.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select gender.");
                }
                else if (uOptAuthorizedPersonRelationship.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select relationship.");
                }
                else if (!lCMSFile[0].HasFile)
                {
                    _invalidMessage.AppendLine("Please select photo.");
                }

                if (string.IsNullOrEmpty(uTxtAreaOfOperation.Text))
                {
                    _invalidMessage.AppendLine("Please enter area of operation.");
                }
                if (string.IsNullOrEmpty(uTxtPreferredTransporterOrCourier.Text))
                {
                    _invalidMessage.AppendLine("Please enter preferred transporter/courier.");
                }

                if (string.IsNullOrEmpty(uTxtPrimaryBankName.Text))
                {
                    _invalidMessage.AppendLine("Please enter name of bank.");
                }
                if (string.IsNullOrEmpty(uTxtPrimaryBranchNameWithAddress.Text))
                {
                    _invalidMessage.AppendLine("Please enter branch name & address.");
                }
                if (string.IsNullOrEmpty(uTxtPrimaryIFSCode.Text))
                {
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }
                if (string.IsNullOrEmpty(uTxtPrimaryAccountNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter account number.");
                }
                if (uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }
                if (uOptHasCCODBankFacility.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select CC/OD bank facility.");
                }
                if (string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    _invalidMessage.AppendLine("Please enter security deposite.");
                }

                // An empty deposit adds both this and the empty-field message, and text such as
                // "12a" adds only this one.
                if (!decimal.TryParse(uTxtSecurityDeposite.Text, out decimal SD))
                {
                    _invalidMessage.AppendLine("Please enter valid security deposite.");
                }

                // Any line added above makes the form invalid; the joined lines become the warning
                // shown by the save handler.
                if (_invalidMessage.ToString().Length > 0)
                    return false;

                return true;
            }
        }

        public bool UploadFiles()
        {
            // The upload URL is read from configuration once and used for each file.
            string uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");
            // Entries without a local path are skipped, so unchanged files keep their existing
            // RemoteFileName. The server response message is stored on every uploaded entry for
            // error reporting.
            lCMSFile.ForEach(filetoupload =>
            {
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    Uri send_data = new Uri(uploadUrl);
                    var uploadfileresponse = UploadFile(send_data, uTxtPANNo.Text, filetoupload);
                    filetoupload.Message = uploadfileresponse.message;
                    // A failed upload leaves RemoteFileName empty, and the check below uses that
                    // as its failure marker.
                    filetoupload.RemoteFileName = (uploadfileresponse.success) ? uploadfileresponse.path : string.Empty;
                }
            });

            // An entry failed when it has a local path but no server name. All such server
            // messages are joined with line breaks into one error, and false stops the save.
            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                var messagearray = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();
                var message = string.Join("\n", messagearray);
                ShowError(message);
                return false;
            }
            return true;
        }

        /// <summary>
        /// The PAN text is sent as "targetpath", so files are filed on the server under the
        /// record's PAN. The response body is read as UTF-8 JSON with success, path and message.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, string PANNo, CMSFile file)
        {
            using (WebClient webClient = new WebClient())
            {
                var parameters = new Dictionary<string, object>();
                parameters.Add("targetpath", PANNo);
                parameters.Add("file", file.LocalFilePath);

                // The boundary is a run of dashes plus the current tick count in hex; for example
                // ticks of 255 give "ff" as the suffix.
                string boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                // The file Key is passed so the server receives the file under that key's name,
                // not the local file name.
                byte[] formItem = GetMultipartFormData(parameters, boundary, file.Key);
                webClient.Headers.Add("Content-Type: multipart/form-data;boundary=" + boundary);
                byte[] result = webClient.UploadData(url, "POST", formItem);
                string outputResponse = Encoding.UTF8.GetString(result);
                UploadFileResponse uploadFileResponse = JsonConvert.DeserializeObject<UploadFileResponse>(outputResponse);
                return uploadFileResponse;
            }
        }

        /// <summary>
        /// Builds the multipart body by writing the parts in dictionary enumeration order, each
        /// opening with "--" and the boundary. The "file" entry's value is treated as a path and
        /// its bytes are read from disk.
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string CMSFileKey)
        {
            using (Stream formDataStream = new MemoryStream())
            {
                bool needsCRLF = false;
                foreach (var param in postParameters)
                {
                    // A CRLF is written before every part but the first, so each boundary line
                    // starts on its own line after the previous part's content.
                    if (needsCRLF)
                        formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));

                    needsCRLF = true;
                    if (param.Key == "file")
                    {
                        // The file name sent is the CMS key plus the local extension: key
                        // "AUTHORIZED_PERSON_PHOTO" with "C:\p\me.jpg" gives
                        // "AUTHORIZED_PERSON_PHOTO.jpg".
                        string header = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n",
                           boundary,
                           param.Key,
                           CMSFileKey + Path.GetExtension(param.Value.ToString()),
                           "application/octet-stream");

                        formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));

                        // The whole file is read into memory, and a missing or locked file throws
                        // here during the save.
                        var fileBytes = File.ReadAllBytes(param.Value.ToString());
                        formDataStream.Write(fileBytes, 0, fileBytes.Length);
                    }
                    else
                    {
                        // Plain fields carry only a name header and a blank line before their
                        // value, with no content type.
                        string part = $"--{boundary}\r\nContent-Disposition: form-data; name=\"{param.Key}\"\r\n\r\n{param.Value}";
                        formDataStream.Write(encoding.GetBytes(part), 0, encoding.GetByteCount(part));
                    }
                }

                // Add the end of the request.  Start with a newline
                string footer = "\r\n--" + boundary + "--\r\n";
                // The closing boundary ends with "--" so the receiver knows no more parts follow.
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

                // Dump the Stream into a byte[]
                formDataStream.Position = 0;
                // The stream was rewound just above, so reading its full length copies the entire
                // body into the array.
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();

                return formData;
            }
        }

        /// <summary>
        /// Fills configured subject and body templates with their positional values: {0} is the
        /// organization name, and the body takes district, state and the three staff names as {1}
        /// to {5}.
        /// </summary>
        private void SendMail(string OrganizationName, string District, string State, string GroupIncharge, string Senior, string Junior, string AttachmentFile)
        {
            var SMTPServer = ConfigurationService.GetValueByKey("SMTP_SERVER");
            var SMTPPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            var SMTPSsl = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            var SMTPUser = ConfigurationService.GetValueByKey("SMTP_USER");
            var SMTPPassword = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            var FromMail = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            var ToMail = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            var Subject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT");
            var Body = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY");

            Subject = string.Format(Subject, OrganizationName);
            Body = string.Format(Body, OrganizationName, District, State, GroupIncharge, Senior, Junior);
            // The recipient setting is split on commas here, so several addresses can be
            // configured.
            var isMailSent = EmailHelper.SendMail(SMTPServer, SMTPPort, SMTPSsl, SMTPUser, SMTPPassword, FromMail, ToMail.Split(','), Subject, Body, AttachmentFile);

            if (!isMailSent)
            {
                var message = "Email does not send due to some error";
                ShowError(message);
            }
            else
            {
                // The attachment is deleted only after a successful send; on failure it stays on
                // disk.
                File.Delete(AttachmentFile);
            }
        }

        /// <summary>
        /// Sends the saved record's field changes, using the same SMTP settings but the change
        /// subject template.
        /// </summary>
        private void SendMail(string OrganizationName, List<cms_usp_distributorship_header_lastchange_Result> Changes)
        {
            var SMTPServer = ConfigurationService.GetValueByKey("SMTP_SERVER");
            var SMTPPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            var SMTPSsl = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            var SMTPUser = ConfigurationService.GetValueByKey("SMTP_USER");
            var SMTPPassword = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            var FromMail = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            var ToMail = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            var Subject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_CHANGE_SUBJECT");

            Subject = string.Format(Subject, OrganizationName);
            StringBuilder Body = new StringBuilder();
            foreach (var change in Changes)
            {
                // Each change becomes an HTML block: a Field of "Mobile" with old "1" and new "2"
                // yields a heading "Mobile", a rule, then the previous and current values.
                var Row = $"<p><h3>{change.Field}</h3><hr/><b>Previous Value: </b>{change.OldValue}<br/><br/><b>Current Value: </b>{change.NewValue}";
                Body.Append(Row);
            }

            // Here the recipient setting is passed as one string without splitting.
            var isMailSent = EmailHelper.SendMail(SMTPServer, SMTPPort, SMTPSsl, SMTPUser, SMTPPassword, FromMail, ToMail, Subject, Body.ToString());

            // A failed email only shows an error; the record is already saved and the form still
            // closes afterward.
            if (!isMailSent)
            {
                var message = "Email does not send due to some error";
                ShowError(message);
            }
        }

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // Components are disposed only on an explicit dispose, not from a finalizer.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
