/*
 * Checks the distributorship editor's inputs, fills its drop-down lists, uploads attached files
 * and sends the approval e-mail. IsValid walks every field and collects each problem in
 * _invalidMessage, so the caller can show all of them at once. The check that an item is selected
 * relies on LoadAllCombo placing a placeholder at index 0. UploadFiles sends each entry of
 * lCMSFile that has a local path through UploadFile, which posts a multipart body built by
 * GetMultipartFormData. It then stores the server's message and remote path back on that same
 * entry. SendMail fills configured subject and body templates, mails a given attachment and
 * deletes that file only when sending succeeds.
 */
using Infragistics.Win.UltraWinGrid;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;
using System.IO;
using Newtonsoft.Json;
using System.Net;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Each read builds _invalidMessage again from scratch and returns true only when no line
        /// was added, so callers can read the property and then show the collected text. A read is
        /// not free: when a GST number is entered, it also calls DistributorService.
        /// </summary>
        bool IsValid
        {
            get
            {
                // Replacing the builder, rather than appending to it, stops messages from an
                // earlier check carrying over into this one.
                _invalidMessage = new StringBuilder();

                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
                }

                if (uOptNatureOfEntity.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }

                // The free-text "other" field is required only when the selected nature of entity
                // is exactly "Others".
                if (Convert.ToString(uOptNatureOfEntity.Value) == @"Others" && string.IsNullOrEmpty(uTxtOtherNatureOfEntity.Text))
                {
                    _invalidMessage.AppendLine("Please specify others nature of entity.");
                }

                if (string.IsNullOrEmpty(uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }

                if (uOptRepresentativeType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select nature of entity.");
                }

                // LoadAllCombo puts a placeholder at index 0, so SelectedIndex must be greater
                // than 0 for a real choice; the placeholder itself, at 0, and no selection, at -1,
                // both fail.
                if (!(uCmbCompany.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select company.");
                }

                if (!(uCmbJNR.SelectedIndex > 0))
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }

                if (string.IsNullOrEmpty(uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }

                // This runs even when the field is empty, so an empty mobile number adds both the
                // "enter" and the "valid" messages, because length 0 is not 10.
                if (!(uTxtMobileNo.Text.Trim().Length == 10))
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }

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

                // As with the mobile number, an empty PIN gives two messages; " 12345 " is trimmed
                // to 5 characters and fails, while "123456" passes.
                if (!(uTxtPostalAddressPIN.Text.Trim().Length == 6))
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code.");
                }

                // The GST number is checked only when "Yes" is selected; any other option skips
                // the number checks entirely.
                if (uOptHasRegisteredGST.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine(@"Please select GST registered or not.");
                }
                else
                {
                    if (Convert.ToString(uOptHasRegisteredGST.Value) == @"Yes")
                    {
                        if (string.IsNullOrEmpty(uTxtGSTNo.Text))
                        {
                            _invalidMessage.AppendLine("Please enter GST No.");
                        }
                        else
                        {
                            // The pattern needs exactly 15 characters in this order: 2 digits, 5
                            // upper-case letters, 4 digits, 1 letter, 1 character from 1-9 or A-Z,
                            // a literal Z, and 1 digit or upper-case letter. Lower-case input does
                            // not match.
                            System.Text.RegularExpressions.Regex actRegex = new System.Text.RegularExpressions.Regex(@"^[0-9]{2}[A-Z]{5}[0-9]{4}[A-Z]{1}[1-9A-Z]{1}(Z)[0-9A-Z]{1}$");
                            if (!actRegex.IsMatch(uTxtGSTNo.Text.Trim()))
                            {
                                _invalidMessage.AppendLine(string.Format("Invalid GST No."));
                            }
                            else if (!DistributorService.IsUniqueGST(Id,uTxtGSTNo.Text.Trim()))
                            {
                                // The lookup by GST number runs only after IsUniqueGST, called
                                // with this form's Id, reports that the number is already in use,
                                // so that the message can name the party that holds it.
                                var objDistributor = DistributorService.GetByGSTNo(uTxtGSTNo.Text.Trim());

                                _invalidMessage.AppendLine(string.Format("This GST Number already exist for {0} party", objDistributor.OrganizationName));
                            }
                        }
                    }
                }

                if (string.IsNullOrEmpty(uTxtPesticideLicenseNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter pesticide license no.");
                }

                // The literal "__/__/____" is the empty date mask, so a blank field is caught here
                // by its text as well as by the date conversion below.
                if (uTxtPesticideLicenseValidUpto.Text == @"__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter pesticide license validity");
                }

                if (!Common.ConvertToDate(uTxtPesticideLicenseValidUpto.Text).HasValue)
                {
                    _invalidMessage.AppendLine("Please enter valid pesticide license validity");
                }

                if (string.IsNullOrEmpty(uTxtAuthorizedPersonName.Text))
                {
                    _invalidMessage.AppendLine("Please enter authorized person name.");
                }

                if (uOptAuthorizedPersonGender.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select gender.");
                }

                // "//" and the "__/__/____" mask both count as an empty date of birth, just like
                // an empty string.
                if (string.IsNullOrEmpty(uTxtDOB.Text) || uTxtDOB.Text == @"//" || uTxtDOB.Text == @"__/__/____")
                {
                    _invalidMessage.AppendLine("Please enter date of birth.");
                }
                else
                {
                    // The text is taken as day/month/year. For example, "05/03/1990" splits into
                    // 05, 03 and 1990 and is parsed as "1990-03-05". A 10-character length is
                    // required before parsing, and the age check below uses Common.ConvertToDate.
                    var datesPart = uTxtDOB.Text.Split(@"/".ToCharArray());
                    // The age rule adds 18 and 100 years to the birth date. Someone born 17 years
                    // ago gets a date one year ahead of today and fails; someone born 101 years
                    // ago gets a date a year in the past and also fails.
                    if (uTxtDOB.Text.Length != 10)
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }
                    else if (!System.DateTime.TryParse(datesPart[2] + @"-" + datesPart[1] + @"-" + datesPart[0], out var testDate))
                    {
                        _invalidMessage.AppendLine("Please enter valid date of birth.");
                    }
                    else if (Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(18) > System.DateTime.Today || Common.ConvertToDate(uTxtDOB.Text).Value.AddYears(100) < System.DateTime.Today)
                    {
                        _invalidMessage.AppendLine("Age must between 18Yrs to 100Yrs.");
                    }
                }

                if (uOptAuthorizedPersonRelationship.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select relationship.");
                }

                // Slot 0 of lCMSFile is the one checked for the photo.
                if (!lCMSFile[0].HasFile)
                {
                    _invalidMessage.AppendLine("Please select photo.");
                }

                if (uOptIsExistingDistributorOfPesticides.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in field pesticides.");
                }
                else
                {
                    // The experience grid must have at least one row only when "Yes" is selected;
                    // the micronutrient check below follows the same rule.
                    if (Convert.ToString(uOptIsExistingDistributorOfPesticides.Value) == @"Yes")
                    {
                        if (!(ugPesticideExp.Rows.Count > 0))
                        {
                            _invalidMessage.AppendLine("Please enter at least one pesticide experience.");
                        }
                    }
                }

                if (uOptIsExistingDistributorOfMicronutrients.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select other company dealing in field micronutrients.");
                }
                else
                {
                    if (Convert.ToString(uOptIsExistingDistributorOfMicronutrients.Value) == @"Yes")
                    {
                        if (!(ugMicronutrientExp.Rows.Count > 0))
                        {
                            _invalidMessage.AppendLine("Please enter at least one micronutrient experience.");
                        }
                    }
                }

                if (uOptHasOtherAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses related to agriculture.");
                }

                if (uOptHasNonAgricultureBusiness.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select any other businesses not related to agriculture.");
                }

                if (string.IsNullOrEmpty(uTxtAreaOfOperation.Text))
                {
                    _invalidMessage.AppendLine("Please enter area of operation.");
                }

                // At least one row in the coming-year sales plan grid is required, whatever the
                // other answers are.
                if (!(ugCommingYearSalesPlan.Rows.Count > 0))
                {
                    _invalidMessage.AppendLine("Please enter atleast one sales plan for coming year.");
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
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }

                if (uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }

                if (uOptHasCCODBankFacility.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select CC/OD bank facility.");
                }
                else
                {
                    if (Convert.ToString(uOptHasCCODBankFacility.Value) == @"Yes")
                    {
                        if (string.IsNullOrEmpty(uTxtCCODBankName.Text))
                        {
                            _invalidMessage.AppendLine("Please enter name of bank of CC/OD.");
                        }

                        if (string.IsNullOrEmpty(uTxtCCODBranchNameWithAddress.Text))
                        {
                            _invalidMessage.AppendLine("Please enter branch name & address. of CC/OD");
                        }

                        if (string.IsNullOrEmpty(uTxtCCODLimitInLakhs.Text))
                        {
                            _invalidMessage.AppendLine("Please enter approximate limit of CC/OD");
                        }
                    }
                }

                if (string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    _invalidMessage.AppendLine("Please enter security deposite.");
                }
                // The payment-mode checks run only once a deposit has been entered; an empty
                // deposit gives only the message above.
                if (!string.IsNullOrEmpty(uTxtSecurityDeposite.Text))
                {
                    if (uOptPaidThrough.CheckedIndex == -1)
                    {
                        _invalidMessage.AppendLine("Please select security deposite paid through.");
                    }
                    // A cheque number is required only when the first payment option, index 0, is
                    // checked.
                    if (uOptPaidThrough.CheckedIndex == 0 && string.IsNullOrEmpty(uTxtChequeNo.Text))
                    {
                        _invalidMessage.AppendLine("Please enter cheque no. of security deposite.");
                    }
                }

                if (uOptIsOfficeOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the Ofﬁce/Shop owned by the distributor.");
                }
                else
                {
                    if (Convert.ToString(uOptIsOfficeOwnedByDistributor.Value) == @"Yes")
                    {
                        if (string.IsNullOrEmpty(uTxtApproxOfficeSize.Text))
                        {
                            _invalidMessage.AppendLine("Please enter approx office size.");
                        }
                        if (string.IsNullOrEmpty(uTxtOfficeAddress.Text))
                        {
                            _invalidMessage.AppendLine("Please enter office address");
                        }
                    }
                }

                if (uOptIsGodownOwnedByDistributor.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select the godown owned by the distributor.");
                }
                else
                {
                    if (Convert.ToString(uOptIsGodownOwnedByDistributor.Value) == @"Yes")
                    {
                        if (string.IsNullOrEmpty(uTxtApproxGodownSize.Text))
                        {
                            _invalidMessage.AppendLine("Please enter approx godown size.");
                        }
                        if (string.IsNullOrEmpty(uTxtGodownAddress.Text))
                        {
                            _invalidMessage.AppendLine("Please enter godown address");
                        }
                    }
                }

                // No selection at all converts to an empty string, so no vehicle details are
                // required until "Yes" is chosen; this block and the 4-wheeler block adds no
                // message for a missing choice.
                if (Convert.ToString(uOptHas2Wheelers.Value) == @"Yes")
                {
                    if (string.IsNullOrEmpty(uTxtNoOf2Wheelers.Text))
                    {
                        _invalidMessage.AppendLine("Please enter the number of 2-wheeler.");
                    }
                    if (uOptUsedFor2Wheelers.CheckedIndex == -1)
                    {
                        _invalidMessage.AppendLine("Please select used for 2-wheeler.");
                    }
                }

                if (Convert.ToString(uOptHas4Wheelers.Value) == @"Yes")
                {
                    if (string.IsNullOrEmpty(uTxtNoOf4Wheelers.Text))
                    {
                        _invalidMessage.AppendLine("Please enter the number of 4-wheeler.");
                    }
                    if (uOptUsedFor4Wheelers.CheckedIndex == -1)
                    {
                        _invalidMessage.AppendLine("Please select used for 4-wheeler.");
                    }
                }

                if (uOptHasLandPercel.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any land parcels.");
                }

                if (uOptHasHouseProperty.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select applicant own any house property.");
                }

                // A renewal file is required only when a renewal has been applied for.
                if (Convert.ToString(uOptPesticideLicenseRenewalApplied.Value) == @"Yes")
                {
                    if (string.IsNullOrEmpty(uTxtPesticideLicenseRenewalFile.Text))
                    {
                        _invalidMessage.AppendLine("Please upload renewed pesticide license.");
                    }
                }

                // The company value picks which group of extra documents is needed: value 2 needs
                // file slot 9 plus the bank name and full-form fields below, and value 1 needs
                // slot 11 plus its own fields. Any other value needs neither group.
                if ((int)uCmbCompany.Value == 2)
                {
                    if (!lCMSFile[9].HasFile)
                    {
                        _invalidMessage.AppendLine("Please upload blank cheque for Riverside Farm Supplies.");
                    }

                    if (string.IsNullOrEmpty(uTxtSELRADEXBankNameOfBlankCheque.Text))
                    {
                        _invalidMessage.AppendLine("Please enter bank name of blank cheque for Riverside Farm Supplies.");
                    }

                    if (string.IsNullOrEmpty(uTxtSELRADEXFullFormFile.Text))
                    {
                        _invalidMessage.AppendLine("Please complete form for Riverside Farm Supplies.");
                    }
                }

                if ((int)uCmbCompany.Value == 1)
                {
                    if (!lCMSFile[11].HasFile)
                    {
                        _invalidMessage.AppendLine("Please upload blank cheque for Greenfield Agritech Company.");
                    }

                    if (string.IsNullOrEmpty(uTxtELVOVELBankNameOfBlankCheque.Text))
                    {
                        _invalidMessage.AppendLine("Please enter bank name of blank chequefor Greenfield Agritech Company.");
                    }

                    if (string.IsNullOrEmpty(uTxtELVOVELFullFormFile.Text))
                    {
                        _invalidMessage.AppendLine("Please complete form for Greenfield Agritech Company.");
                    }
                }

                if (string.IsNullOrEmpty(uTxtProposedBusinessVolume.Text))
                {
                    _invalidMessage.AppendLine("Please enter proposed business volume.");
                }

                if (string.IsNullOrEmpty(uTxtRequiredCreditLimit.Text))
                {
                    _invalidMessage.AppendLine("Please enter requester creditlimit.");
                }

                // A justification is required only for a credit limit above zero; a limit of 0
                // needs none.
                if (Convert.ToDecimal(uTxtRequiredCreditLimit.Value) > 0)
                {
                    if (string.IsNullOrEmpty(uTxtRequesterJustification.Text))
                    {
                        _invalidMessage.AppendLine("Please enter requester justification.");
                    }
                }

                // The result depends only on whether any message was appended; the text itself is
                // left in _invalidMessage for the caller.
                if (_invalidMessage.ToString().Length > 0)
                    return false;

                return true;
            }
        }

        /// <summary>
        /// Each read builds a new list from the four category lists. Union drops items that compare
        /// equal, so an entry found in more than one category appears once.
        /// </summary>
        private List<DistributorshipCropsSold> lDistributorshipCropsSold
        {
            get
            {
                return this.lDistributorshipHerbicidesSold.Union(this.lDistributorshipFungicidesSold).Union(this.lDistributorshipPesticidesSold).Union(this.lDistributorshipMicronutrientsSold).ToList();
            }
        }

        /// <summary>
        /// Each list gets a placeholder with value or ID 0 at index 0, which is what the
        /// SelectedIndex &gt; 0 checks in IsValid rely on.
        /// </summary>
        private void LoadAllCombo()
        {
            var instanceList = Enumerator<Instance>.ToList();
            // Inserting the placeholder into the list returned by the enumerator, before binding,
            // puts it first in the drop-down.
            instanceList.Insert(0, new EnumItem() { Value = 0, Name = "-- Please Select --" });
            uCmbCompany.DataSource = instanceList;
            uCmbCompany.DisplayMember = @"Name";
            uCmbCompany.ValueMember = @"Value";
            uCmbCompany.DataBind();
            uCmbCompany.SelectedIndex = 0;

            var lGroupInchargeList = EmployeeService.GetAllActiveByEmployeeTypeId((int)EmployeeType.GIC);
            lGroupInchargeList.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = lGroupInchargeList;
            uCmbGIC.DisplayMember = @"Name";
            uCmbGIC.ValueMember = @"ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            List<selradex_district_master> lDistrict = DistrictService.GetAllActive();
            lDistrict.Insert(0, new selradex_district_master() { ID = 0, Name = "--Please Select--" });

            uCmbPostalAddressDistrict.DataSource = lDistrict;
            uCmbPostalAddressDistrict.DisplayMember = @"Name";
            uCmbPostalAddressDistrict.ValueMember = @"ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            List<selradex_state_master> lState = StateService.GetAllActive();
            lState.Insert(0, new selradex_state_master() { ID = 0, Name = "--Please Select--" });

            uCmbPostalAddressState.DataSource = lState;
            uCmbPostalAddressState.DisplayMember = @"Name";
            uCmbPostalAddressState.ValueMember = @"ID";
            uCmbPostalAddressState.DataBind();

            List<selradex_product_master> lProduct = ProductService.GetAllActive();
            lProduct.Insert(0, new selradex_product_master() { ID = 0, Name = "--Please Select--" });

            uCmbProducts.DataSource = lProduct;
            uCmbProducts.DisplayMember = @"Name";
            uCmbProducts.ValueMember = @"ID";
            uCmbProducts.DataBind();
            uCmbProducts.SelectedIndex = 0;
        }

        /// <summary>
        /// Returns false and shows one combined error if any file with a local path ended up
        /// without a remote name; files that have no local path are ignored.
        /// </summary>
        public bool UploadFiles(long DistributorID,string PANNo)
        {
            // The upload address is read from configuration once, and the same address is used for
            // every file.
            var uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");
            lCMSFile.ForEach(filetoupload =>
            {
                // Entries with no local path were not chosen by the user, so nothing is sent for
                // them.
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    var url=new Uri(uploadUrl);
                    var uploadResponse=UploadFile(url, DistributorID, PANNo, filetoupload);
                    filetoupload.Message = uploadResponse.message;
                    // A failed upload clears RemoteFileName. That empty name is how the check
                    // below finds failures, and it keeps an earlier remote path from being kept by
                    // mistake.
                    filetoupload.RemoteFileName = uploadResponse.success ? uploadResponse.path : string.Empty;
                }
            });

            // This is the same condition the loop leaves behind for a failure: a local path with
            // no remote name. Each failing file's server message goes on its own line of the
            // error.
            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                var messages = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();
                var message = string.Join("\n", messages);
                ShowError(message);
                return false;
            }

            return true;
        }

        /// <summary>
        /// Sends one file as a multipart POST and turns the server's JSON reply into an
        /// UploadFileResponse, whose success, path and message fields UploadFiles reads. Network
        /// and parse errors are not caught here.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, long DistributorID, string PANNo, CMSFile file)
        {
            using (WebClient client = new WebClient())
            {
                // The stored name is the distributor ID, an underscore, the file key and the local
                // extension. For example, ID 42, key "PAN" and "scan.pdf" give "42_PAN.pdf".
                var newFileName = string.Format("{0}_{1}{2}", DistributorID, file.Key, Path.GetExtension(file.LocalFilePath));
                Dictionary<string, object> parameters = new Dictionary<string, object>();
                parameters.Add("targetpath", PANNo);
                parameters.Add("newfilename", newFileName);
                parameters.Add("file", file.LocalFilePath);

                // The boundary is a fixed run of dashes followed by the current tick count in hex,
                // so it changes from one request to the next.
                string boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");

                byte[] formData = GetMultipartFormData(parameters, boundary, newFileName);

                // The same boundary must appear in this header and in the body built above, or the
                // server cannot split the parts.
                client.Headers.Add("Content-Type: multipart/form-data;" + "boundary=" + boundary);
                var response = client.UploadData(url, "POST", formData);
                var result = System.Text.Encoding.UTF8.GetString(response);
                // The reply bytes are decoded as UTF-8 before being deserialized.
                return JsonConvert.DeserializeObject<UploadFileResponse>(result);
            }
        }

        /// <summary>
        /// Writes one part per parameter into a memory stream. The "file" entry's value is read as
        /// a path and the bytes of that file are sent; every other value is written as text.
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string newFileName)
        {
            Stream formDataStream = new System.IO.MemoryStream();
            bool needsCRLF = false;

            foreach (var param in postParameters)
            {
                // A part's content is written with no line break after it, so a CRLF goes before
                // every part except the first to close the one before.
                if (needsCRLF)
                    formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));

                needsCRLF = true;

                // The file part's filename is the newly built name, not the local file name, so
                // the server receives the renamed file.
                if (param.Key == "file")
                {
                    string header = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n",
                        boundary, param.Key, newFileName, "application/octet-stream");
                    formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));

                    // The whole file is read into memory, so the body's size grows with the file.
                    byte[] bytes = File.ReadAllBytes((string)param.Value);
                    formDataStream.Write(bytes, 0, bytes.Length);
                }
                else
                {
                    // Text values are formatted with string.Format, so a non-string value is sent
                    // as its ToString() text.
                    string postData = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"\r\n\r\n{2}",
                        boundary, param.Key, param.Value);
                    formDataStream.Write(encoding.GetBytes(postData), 0, encoding.GetByteCount(postData));
                }
            }

            // Add the end of the request.  Start with a newline
            string footer = "\r\n--" + boundary + "--\r\n";
            // The leading CRLF ends the last part, and the closing boundary with its trailing "--"
            // marks the end of the body.
            formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

            // Dump the Stream into a byte[]
            formDataStream.Position = 0;
            // The stream is rewound before copying so that Read starts at the first byte and fills
            // the whole array.
            byte[] formData = new byte[formDataStream.Length];
            formDataStream.Read(formData, 0, formData.Length);
            formDataStream.Close();

            return formData;
        }

        /// <summary>
        /// All SMTP settings, recipients and templates come from configuration on every call; the
        /// arguments only fill the template placeholders.
        /// </summary>
        private void SendMail(string OrganizationName, string District, string State, string GroupIncharge
            , string Senior, string Junior, string AttachmentFile)
        {
            var SMTP_SERVER = ConfigurationService.GetValueByKey("SMTP_SERVER");
            var SMTP_PORT = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            var SMTP_SSL = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));

            var SMTP_USER = ConfigurationService.GetValueByKey("SMTP_USER");
            var SMTP_PASSWORD = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            var SMTP_MAIL_FROM = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            var CMS_MAIL_TO = ConfigurationService.GetValueByKey("CMS_MAIL_TO");

            var CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT");
            var CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY");

            // The subject template uses {0} for the organization name; the body template uses {0}
            // to {5} for organization, district, state, group incharge, senior and junior, in that
            // order.
            CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT = string.Format(CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT, OrganizationName);
            CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY = string.Format(CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY, OrganizationName, District, State, GroupIncharge, Senior, Junior);
            // CMS_MAIL_TO holds a comma-separated list of addresses, and each address becomes a
            // separate recipient.
            var isMailSent = EmailHelper.SendMail(SMTP_SERVER, SMTP_PORT, SMTP_SSL, SMTP_USER, SMTP_PASSWORD, SMTP_MAIL_FROM
                , CMS_MAIL_TO.Split(@",".ToArray()), CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT, CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY, AttachmentFile);
            // On failure the attachment is kept and an error is shown; it is deleted only after a
            // successful send.
            if (!isMailSent)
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
