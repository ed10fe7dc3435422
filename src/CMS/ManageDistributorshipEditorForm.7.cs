/*
 * Code-behind for the distributorship editor form: checks the whole form before saving, uploads
 * attached documents to a configured web endpoint, emails an approval notice, and manages the two
 * grids of existing field-crop and vegetable business experience. IsValid walks every required
 * field and gathers all failures into _invalidMessage, not just the first one, so a caller can
 * show the whole list at once. UploadFiles sends each CMSFile that has a local path through
 * UploadFile, which builds a hand-made multipart body with GetMultipartFormData. Each file's
 * server path or error message is written back onto its CMSFile. The add, cancel, remove and
 * row-setup handlers keep each experience list and its grid in step by rebinding the grid after
 * every change.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.IO;
using System.Net;
using Infragistics.Win;
using Infragistics.Shared;
using Infragistics.Win.UltraWinGrid;
using SS.Services;
using SS.ServerData;
using SS.Utils;
using System.Windows.Forms;
using Newtonsoft.Json;


namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Reading this property has side effects: it replaces _invalidMessage with a new builder
        /// every time, and it may call DistributorshipService to check that the GST number is
        /// unique. The result is true only when no message was added; the messages stay in
        /// _invalidMessage for the caller to show.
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
                // CheckedIndex of -1 means no option in the option set is chosen; the same test is
                // used for every yes/no and choice group below.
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
                // The index must be above 0, so the first list entry is rejected just like having
                // nothing selected.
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
                // This check and the parse check below run separately, so one bad entry can add
                // two messages. For example, "12345" fails only the length check, while "12a"
                // fails both and adds "Please enter valid PIN code." twice.
                if(!(uTxtPostalAddressPIN.Text.Trim().Length == 6))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }
                int pinCode;
                if (!int.TryParse(uTxtPostalAddressPIN.Text,out pinCode))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }
                if (uOptNatureOfEntity.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }
                // Extra text is required only when the chosen nature of entity has the value
                // "Others".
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
                // The length is measured after trimming, so the number must be exactly 10
                // characters; digits are not checked here.
                if (!(uTxtMobileNo.Text.Trim().Length == 10))
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }
                if (string.IsNullOrEmpty(uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }
                // Declared here but only filled by the TryParse on the security deposit further
                // down.
                decimal securityDeposit;
                if (uOptHasRegisteredGST.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select GST registered or not.");
                }
                else if(Convert.ToString(uOptHasRegisteredGST.Value) == "Yes")
                {
                    if (string.IsNullOrEmpty(uTxtGSTNo.Text))
                    {
                        _invalidMessage.AppendLine("Please enter GST No.");
                    }
                    else
                    {
                        // Pattern in order: two digits, five uppercase letters, four digits, one
                        // uppercase letter, one character from 1-9 or A-Z, a literal Z, then one
                        // digit or uppercase letter. The $ ties the match to the end of the
                        // trimmed text.
                        System.Text.RegularExpressions.Regex gstRegex = new System.Text.RegularExpressions.Regex(@"([0-9]){2}([A-Z]){5}([0-9]){4}([A-Z]){1}([1-9A-Z]){1}(Z)([0-9A-Z]){1}$");
                        if (!gstRegex.IsMatch(uTxtGSTNo.Text.Trim()))
                        {
                            _invalidMessage.AppendLine(string.Format("Invalid GST No."));
                        }
                        else if(!DistributorshipService.IsUniqueGST(Id,uTxtGSTNo.Text.Trim()))
                        {
                            cms_distributorship_header existingParty = DistributorshipService.GetByGSTNo(uTxtGSTNo.Text.Trim());
                            _invalidMessage.AppendLine(string.Format("This GST Number already exist for {0} party",existingParty.OrganizationName));
                        }
                    }
                }
                if (string.IsNullOrEmpty(uTxtSeedLicenseNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter seeds license no.");
                }
                // "__/__/____" is the empty mask text. The ConvertToDate check below also runs, so
                // an empty field can add both messages.
                if (uTxtSeedLicenseValidUpto.Text == "__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter seeds license validity");
                }
                if(!Common.ConvertToDate(uTxtSeedLicenseValidUpto.Text).HasValue)
                {
                    _invalidMessage.AppendLine("Please enter valid seeds license validity");
                }
                if(!(uCmbJNR.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }
                if (string.IsNullOrEmpty(uTxtAuthorizedPersonName.Text))
                {
                    _invalidMessage.AppendLine("Please enter authorized person name.");
                }
                if(uOptAuthorizedPersonGender.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select gender.");
                }
                // "//", the blank mask, and empty text are all treated as no date of birth
                // entered.
                if (uTxtDOB.Text == "//" || uTxtDOB.Text == "__/__/____" || string.IsNullOrEmpty(uTxtDOB.Text))
                {
                    _invalidMessage.AppendLine("Please enter date of birth.");
                }
                else
                {
                    DateTime dob;
                    // The text is split on "/" as day/month/year and rebuilt as year-month-day for
                    // TryParse; for example "05/03/1990" becomes "1990-03-05".
                    string[] temp = uTxtDOB.Text.Split("/".ToCharArray());
                    // The length must be exactly 10, which matches the dd/MM/yyyy shape.
                    if(!(uTxtDOB.Text.Length == 10))
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }
                    else if (!DateTime.TryParse(temp[2] + "-" + temp[1] + "-" + temp[0],out dob))
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }else if (Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(18) > DateTime.Today || Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(100) < DateTime.Today)
                    {
                        _invalidMessage.AppendLine("Age must between 18Yrs to 100Yrs.");
                    }
                }
                if(uOptAuthorizedPersonRelationship.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select relationship.");
                }
                // Index 0 is checked for the photo and index 8 for the cancelled cheque, so
                // lCMSFile must hold at least nine entries in that fixed order.
                if (!lCMSFile[0].HasFile)
                {
                    _invalidMessage.AppendLine("Please select photo.");
                }
                if(uOptIsExistingDistributorOfFieldCrops.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in field crops.");
                }
                if (uOptIsExistingDistributorOfVegetable.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in vegetable.");
                }
                if (uOptHasOtherAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses related to agriculture.");
                }
                if (uOptHasNonAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses not related to agriculture.");
                }
                // At least one row must be in the coming-year sales plan grid.
                if(!(ugCommingYearSalesPlan.Rows.Count > 0))
                {
                    _invalidMessage.AppendLine("Please enter atleast one sales plan for coming year.");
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
                if(uOptHasCCODBankFacility.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select CC/OD bank facility.");
                }
                if (string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    _invalidMessage.AppendLine("Please enter security deposite.");
                }
                if(!decimal.TryParse(uTxtSecurityDeposite.Text,out securityDeposit))
                {
                    _invalidMessage.AppendLine("Please enter valid security deposite.");
                }
                if(uOptIsOfficeOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the Ofﬁce/Shop owned by the distributor.");
                }
                if (uOptIsGodownOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the godown owned by the distributor.");
                }
                if (uOptHasLandPercel.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any land parcels.");
                }
                if (uOptHasHouseProperty.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any house property.");
                }
                // A renewal application file is required only when the renewal-applied answer is
                // "Yes".
                if(Convert.ToString(uOptSeedsLicenseRenewalApplied.Value) == "Yes" && string.IsNullOrEmpty(uTxtSeedsLicenseRenewalFile.Text))
                {
                    _invalidMessage.AppendLine("Please select seeds license renewal application.");
                }
                // Convert.ToDecimal returns 0 for a null value, so an empty credit limit does not
                // require a justification. Any positive amount does.
                if(Convert.ToDecimal(uTxtRequiredCreditLimit.Value) > 0 && string.IsNullOrEmpty(uTxtRequesterJustification.Text))
                {
                    _invalidMessage.AppendLine("Please enter requester justification.");
                }
                if (!lCMSFile[8].HasFile)
                {
                    _invalidMessage.AppendLine("Please upload cancel cheque.");
                }
                if (_invalidMessage.ToString().Length > 0)
                {
                    return false;
                }
                return true;                
            }
        }

        /// <summary>
        /// Combines the four per-crop lists in the order paddy, wheat, mustard, then maize. Union
        /// removes items that are equal under their default equality. A new list is built on every
        /// read, so adding to the result does not change the source lists.
        /// </summary>
        private List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivated
        {
            get
            {
                return lDistributorshipFieldcropsCultivatedPaddy
                    .Union(lDistributorshipFieldcropsCultivatedWheat)
                    .Union(lDistributorshipFieldcropsCultivatedMustard)
                    .Union(lDistributorshipFieldcropsCultivatedMaize).ToList();
            }
        }

        /// <summary>
        /// Only entries with a LocalFilePath are sent; the rest keep their current RemoteFileName.
        /// A failed upload does not stop the loop, so every file is tried and its Message is
        /// recorded. An exception thrown by UploadFile does leave the loop early.
        /// </summary>
        public bool UploadFiles()
        {
            // The configured upload URL is read once and used for every file; each uploaded file
            // is placed under the PAN number as its target path.
            string uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");
            lCMSFile.ForEach(filetoupload => {
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    Uri url = new Uri(uploadUrl);
                    UploadFileResponse upoadresponse = UploadFile(url, uTxtPANNo.Text, filetoupload);
                    filetoupload.Message = upoadresponse.message;
                    // On failure RemoteFileName is set to empty, which is the marker the check
                    // below looks for.
                    filetoupload.RemoteFileName = upoadresponse.success ? upoadresponse.path : string.Empty;
                }
            });

            // Any file that was meant to upload but has no remote name counts as failed. Their
            // messages are joined one per line into a single error, and the method returns false.
            if(lCMSFile.Where(r=>!string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                string[] messages = (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message)).ToArray();
                string message = string.Join("\n",messages);
                ShowError(message);
                return false;
            }
            return true;
        }

        /// <summary>
        /// Posts one file together with the target path to url and turns the JSON reply into an
        /// UploadFileResponse. The reply must be UTF-8 JSON that maps onto that type.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, string PANNo, CMSFile file)
        {
            using (WebClient client = new WebClient())
            {
                Dictionary<string, object> json = new Dictionary<string, object>();
                // Entries are written in the order they are added, so the targetpath field comes
                // before the file part in the body.
                json.Add("targetpath", PANNo);
                json.Add("file", file.LocalFilePath);

                // The boundary is a long dash prefix followed by the current tick count in hex. It
                // changes on every call and must match the header added below.
                string boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                byte[] formData = GetMultipartFormData(json, boundary, file.Key);
                client.Headers.Add("Content-Type: multipart/form-data;boundary=" + boundary);
                byte[] responsebytes = client.UploadData(url, "POST", formData);
                string data = System.Text.Encoding.UTF8.GetString(responsebytes);
                UploadFileResponse response = JsonConvert.DeserializeObject<UploadFileResponse>(data);
                return response;
            }
        }

        /// <summary>
        /// Builds a multipart/form-data body in memory. An entry whose key is "file" is treated as
        /// a local path: its bytes are read from disk and sent as the file part. Every other entry
        /// is sent as a plain text field using its value's string form.
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string CMSFileKey)
        {
            using (Stream formDataStream = new System.IO.MemoryStream())
            {
                // A CRLF is written before every part except the first. This ends the previous
                // part's content, which has no line ending of its own.
                bool needsCRLF = false;
                foreach (var param in postParameters)
                {
                    if (needsCRLF)
                        formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));

                    needsCRLF = true;

                    if (param.Key == "file")
                    {
                        // The sent file name is CMSFileKey plus the extension of the local file,
                        // so the server gets a name based on the key. For example, key "Photo"
                        // with path "C:\a\b.jpg" is sent as "Photo.jpg".
                        string header = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n",
                                            boundary, param.Key, CMSFileKey + System.IO.Path.GetExtension((string)param.Value), "application/octet-stream");

                        formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));
                        //Body
                        byte[] content = System.IO.File.ReadAllBytes((string)param.Value);
                        formDataStream.Write(content, 0, content.Length);
                    }
                    else
                    {
                        // For a field named "targetpath" with value X this writes "--boundary",
                        // CRLF, the Content-Disposition line, a blank line, then X.
                        string postData = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"\r\n\r\n{2}",
                                          boundary, param.Key, param.Value);
                        formDataStream.Write(encoding.GetBytes(postData), 0, encoding.GetByteCount(postData));
                    }
                }

                //Footer
                string footer = "\r\n--" + boundary + "--\r\n";
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

                // The stream is rewound to the start so the whole body can be read back into a
                // byte array of the stream's length.
                formDataStream.Position = 0;
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();
                return formData;
            }
        }

        /// <summary>
        /// Reads the SMTP settings and the mail templates from configuration and fills in the
        /// templates. It sends the mail with AttachmentFile attached. The attachment is deleted
        /// from disk only if sending succeeds; on failure the file is kept and an error is shown.
        /// </summary>
        private void SendMail(string OrganizationName,string District,string State,string GroupIncharge,string Senior,string Junior,string AttachmentFile)
        { 
            String smtpServer = ConfigurationService.GetValueByKey("SMTP_SERVER");
            // The port and SSL settings must be a valid integer and boolean; Convert throws if
            // they are not.
            int smtpPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            bool smtpUseSSL = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            string smtpUsername = ConfigurationService.GetValueByKey("SMTP_USER");
            string smtpPassword = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            string mailFrom = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            string mailTo = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            string subject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT");
            string mailbody = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY");

            // The subject template takes the organization name as {0}. The body template takes {0}
            // through {5} as organization, district, state, group in-charge, senior and junior.
            subject = string.Format(subject,OrganizationName);
            mailbody = string.Format(mailbody, OrganizationName,District,State, GroupIncharge, Senior, Junior);

            bool sendMail = EmailHelper.SendMail(smtpServer, smtpPort, smtpUseSSL,
                    smtpUsername, smtpPassword, mailFrom,
                    mailTo.Split(new char[] {','}),
                    subject, mailbody, AttachmentFile);

            if (!sendMail)
            {
                ShowError("Email does not send due to some error");
            }
            else
            {
                System.IO.File.Delete(AttachmentFile);
            }
        }

        /// <summary>
        /// The fields are checked in a fixed order, and only the first failing one gets a warning
        /// and focus, so at most one warning shows per click. Once all checks pass, the inputs are
        /// converted safely because the same text already passed IsPositiveInt32 and
        /// IsPositiveDecimal.
        /// </summary>
        private void uBtnAddFieldcropsExp_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCompanyFieldcropsExp.Text))
            {
                ShowWarning("Please enter company name.");
                uTxtCompanyFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtVintageOfRelationshipFieldcropsExp.Text))
            {
                ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipFieldcropsExp.Focus();
            }
            else if (!IsPositiveInt32(uTxtVintageOfRelationshipFieldcropsExp.Text))
            {
                ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyProductsFieldcropsExp.Text))
            {
                ShowWarning("Please enter name of key products.");
                uTxtKeyProductsFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxTurnoverFieldcropsExp.Text))
            {
                ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverFieldcropsExp.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverFieldcropsExp.Text))
            {
                ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverFieldcropsExp.Focus();
            }
            else
            {
                DistributorshipFieldcropsExp disfieldcropsexp = new DistributorshipFieldcropsExp();
                disfieldcropsexp.CompanyName = uTxtCompanyFieldcropsExp.Text;
                disfieldcropsexp.VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipFieldcropsExp.Text);
                disfieldcropsexp.KeyProductsSoldLastYear = uTxtKeyProductsFieldcropsExp.Text;
                disfieldcropsexp.ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverFieldcropsExp.Text);
                // The entry is added to the list that backs the grid; the grid shows it only after
                // it is rebound below.
                lDistributorshipFieldcropsExp.Add(disfieldcropsexp);

                // The DataSource is set again and DataBind is called so the grid picks up the list
                // change.
                ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                ugFieldcropsExp.DataBind();

                // The chained assignment clears all four input boxes, ready for the next entry.
                uTxtCompanyFieldcropsExp.Text = uTxtVintageOfRelationshipFieldcropsExp.Text = uTxtKeyProductsFieldcropsExp.Text = uTxtApproxTurnoverFieldcropsExp.Text = string.Empty;
            }
        }

        private void uBtnCancelFieldcropsExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyFieldcropsExp.Text = uTxtVintageOfRelationshipFieldcropsExp.Text = uTxtKeyProductsFieldcropsExp.Text = uTxtApproxTurnoverFieldcropsExp.Text = string.Empty;
        }

        /// <summary>
        /// Row.Index is used as the position in lDistributorshipFieldcropsExp, so the grid rows
        /// must stay in the same order as the list for the right item to be removed.
        /// </summary>
        private void ugFieldcropsExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipFieldcropsExp.RemoveAt(e.Cell.Row.Index);
                ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                ugFieldcropsExp.DataBind();

            }
        }

        /// <summary>
        /// The image is set on the column's button appearance, which all rows share. The cell value
        /// is set to "Remove" so the button shows text in each row.
        /// </summary>
        private void ugFieldcropsExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }

        }

        /// <summary>
        /// Works like the field-crop add handler, but for vegetable experience: the first failing
        /// field gets the warning and focus. A valid entry is added to
        /// lDistributorshipVegetableExp, the grid is rebound, and the inputs are cleared.
        /// </summary>
        private void uBtnAddVegetableExp_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCompanyVegetableExp.Text))
            {
                ShowWarning("Please enter company name.");
                uTxtCompanyVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtVintageOfRelationshipVegetableExp.Text))
            {
                ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipVegetableExp.Focus();
            }
            else if (!IsPositiveInt32(uTxtVintageOfRelationshipVegetableExp.Text))
            {
                ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyProductsVegetableExp.Text))
            {
                ShowWarning("Please enter name of key products.");
                uTxtKeyProductsVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxTurnoverVegetableExp.Text))
            {
                ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverVegetableExp.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverVegetableExp.Text))
            {
                ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverVegetableExp.Focus();
            }
            else
            {
                DistributorshipVegetableExp disvegetableexp = new DistributorshipVegetableExp();
                disvegetableexp.CompanyName = uTxtCompanyVegetableExp.Text;
                disvegetableexp.VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipVegetableExp.Text);
                disvegetableexp.KeyProductsSoldLastYear = uTxtKeyProductsVegetableExp.Text;
                disvegetableexp.ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverVegetableExp.Text);
                lDistributorshipVegetableExp.Add(disvegetableexp);


                ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                ugVegetableExp.DataBind();

                uTxtCompanyVegetableExp.Text = uTxtVintageOfRelationshipVegetableExp.Text = uTxtKeyProductsVegetableExp.Text = uTxtApproxTurnoverVegetableExp.Text = string.Empty;
            }
        }

        /// <summary>
        /// Clears only the four vegetable-experience input boxes; entries already added to the grid
        /// are kept.
        /// </summary>
        private void uBtnCancelVegetableExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyVegetableExp.Text = uTxtVintageOfRelationshipVegetableExp.Text = uTxtKeyProductsVegetableExp.Text = uTxtApproxTurnoverVegetableExp.Text = string.Empty;
        }

        /// <summary>
        /// The row index is used as the list position, as in the field-crop grid, so the grid rows
        /// must stay in list order. The grid is rebound after removal so it no longer shows the
        /// deleted entry.
        /// </summary>
        private void ugVegetableExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipVegetableExp.RemoveAt(e.Cell.Row.Index);

                ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                ugVegetableExp.DataBind();

            }
        }

        /// <summary>
        /// Gives every vegetable-experience row the delete image and the "Remove" label, so
        /// clicking that cell button removes the row as handled above.
        /// </summary>
        private void ugVegetableExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }

        }
    }
}
