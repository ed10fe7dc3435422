/*
 * Saves the secondary sections of a distributor record and emails a summary of field changes.
 * SaveOtherInformation reads the editor's controls and passes them, one section at a time, to
 * DistributorService save-or-update calls keyed by the distributor id, each stamped with
 * EmployeeId and the same CurrentDateTime. It then uploads the attached files and stores their
 * remote names. SendMail reads its SMTP settings from ConfigurationService, formats each change as
 * an HTML block and reports a failed send to the user. Dispose releases the component container
 * before the base form cleans up.
 */
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinMaskedEdit;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace CMS
{
    public partial class BrandApprovedDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Each section is written by its own service call, so a failure partway leaves the earlier
        /// sections saved. Callers pass one CurrentDateTime so that every section carries the same
        /// timestamp. PANNo is used only for the file upload.
        /// </summary>
        private void SaveOtherInformation(long DistributorId, string PANNo, DateTime CurrentDateTime)
        {

            #region Address

            // Index 0 of the district and state combos counts as no selection. For example,
            // SelectedIndex 0 sends null, while SelectedIndex 3 sends that item's Value as a long.
            SELRADEX.Services.DistributorService
                .SaveOrUpdateAddressInfo(DistributorId,
                    Convert.ToString(uOptTypeOfLocation.Value),
                    null,
                    null,
                    null,
                    null,
                    null,
                    uTxtPostalAddressStreet.Text,
                    uTxtPostalAddressPO.Text,
                    uCmbPostalAddressDistrict.SelectedIndex > 0
                        ? (long?)uCmbPostalAddressDistrict.Value
                        : null,
                    uCmbPostalAddressState.SelectedIndex > 0
                        ? (long?)uCmbPostalAddressState.Value
                        : null,
                    uTxtPostalAddressPIN.Text,
                    EmployeeId,
                    CurrentDateTime);

            #endregion

            // Convert.ToDecimal turns a null editor Value into 0, so an empty limit or deposit
            // field is saved as 0 and not as missing.
            SELRADEX.Services.DistributorService
                       .SaveOrUpdateBankingInfo(DistributorId,
                           uTxtPrimaryBankName.Text,
                           uTxtPrimaryBranchNameWithAddress.Text,
                           uTxtPrimaryIFSCode.Text,
                           uTxtPrimaryAccountNo.Text,
                           Convert.ToString(uOptPrimaryAccountType.Value),
                           Convert.ToString(uOptHasCCODBankFacility.Value),
                           uTxtCCODBankName.Text,
                           uTxtCCODBranchNameWithAddress.Text,
                           Convert.ToDecimal(uTxtCCODLimitInLakhs.Value),
                           Convert.ToDecimal(uTxtSecurityDeposite.Value),
                           Convert.ToString(uOptPaidThrough.Value),
                           uTxtChequeNo.Text,
                           EmployeeId,
                           CurrentDateTime);


            // The licence validity dates come from the masked editors' text through
            // Common.ConvertToDate, not from their Value.
            SELRADEX.Services.DistributorService
                        .SaveOrUpdateBusinessInfo(DistributorId,
                            Convert.ToString(uOptHasRegisteredGST.Value),
                            Convert.ToString(uOptHasCompositeGST.Value),
                            uTxtGSTNo.Text,
                            uTxtPesticideLicenseNo.Text,
                            SELRADEX.Utils.Common.ConvertToDate(uTxtPesticideLicenseValidUpto.Text),
                            uTxtPesticideIssuedBy.Text,
                            uTxtMicronutrientLicenseNo.Text,
                            SELRADEX.Utils.Common.ConvertToDate(uTxtMicronutrientValidUpto.Text),
                            uTxtMicronutrientIssuedBy.Text,
                            EmployeeId,
                            CurrentDateTime);



            SELRADEX.Services.DistributorService
                        .SaveOrUpdateCompanyInfo(DistributorId,
                            uTxtAreaOfOperation.Text,
                            EmployeeId,
                            CurrentDateTime);


            SELRADEX.Services.DistributorService
                        .SaveOrUpdateContactInfo(DistributorId,
                            uTxtRepresentativeName.Text,
                            Convert.ToString(uOptRepresentativeType.Value),
                            Convert.ToString(uOptCommunicationMode.Value),
                            uTxtOfficeNo.Text,
                            uTxtResidenceNo.Text,
                            uTxtMobileNo.Text,
                            uTxtWhatsAppNo.Text,
                            uTxtEmail.Text,
                            EmployeeId,
                            CurrentDateTime);


            SELRADEX.Services.DistributorService
                       .SaveOrUpdateFileInfo(DistributorId,
                           Convert.ToString(uOptPesticideLicenseRenewalApplied.Value),
                           EmployeeId,
                           CurrentDateTime);


            // Only the blank-cheque section that matches the selected company value is saved:
            // value 2 saves this one and value 1 saves the next. Any other value saves neither.
            if ((int)uCmbCompany.Value == 2)
            {
                SELRADEX.Services.DistributorService
                           .SaveOrUpdateSELRADEXInfo(DistributorId,
                               Convert.ToString(uOptSELRADEXBlankCheque3Leaf.Value),
                               EmployeeId,
                               CurrentDateTime);
            }


            if ((int)uCmbCompany.Value == 1)
            {
                SELRADEX.Services.DistributorService
                            .SaveOrUpdateELVOVELInfo(DistributorId,
                                Convert.ToString(uOptELVOVELBlankCheque3Leaf.Value),
                                EmployeeId,
                                CurrentDateTime);
            }

            // The upload runs after every other section. If UploadFiles returns false, the
            // sections above stay saved and only the document record is skipped.
            if (!UploadFiles(DistributorId, PANNo)) return;

            // This call expects lCMSFile to hold at least 13 entries, indices 0 to 12, each passed
            // by position as one document's remote file name. With fewer entries the indexing
            // fails.
            SELRADEX.Services.DistributorService
                       .SaveOrUpdateDocumentInfo(DistributorId,
                        lCMSFile[0].RemoteFileName,
                        lCMSFile[1].RemoteFileName,
                        lCMSFile[2].RemoteFileName,
                        lCMSFile[3].RemoteFileName,
                        lCMSFile[4].RemoteFileName,
                        lCMSFile[5].RemoteFileName,
                        lCMSFile[6].RemoteFileName,
                        lCMSFile[7].RemoteFileName,
                        lCMSFile[8].RemoteFileName,
                        lCMSFile[9].RemoteFileName,
                        lCMSFile[10].RemoteFileName,
                        lCMSFile[11].RemoteFileName,
                        lCMSFile[12].RemoteFileName);
        }


        /// <summary>
        /// Sends one email that lists every change in Changes. Nothing is returned, and a failure
        /// is only shown to the user.
        /// </summary>
        private void SendMail(string OrganizationName, List<cms_usp_distributor_lastchange_Result> Changes)
        {

            string SMTPServer = ConfigurationService.GetValueByKey("SMTP_SERVER");
            // Convert.ToInt32 and Convert.ToBoolean throw on text they cannot parse, so a bad port
            // or SSL setting stops the method before anything is sent.
            int SMTPPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            bool UseSSL = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            string User = ConfigurationService.GetValueByKey("SMTP_USER");
            string Password = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            string MailFrom = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            string MailTo = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            string Subject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_CHANGE_SUBJECT");

            // The configured subject is a format template, and its {0} takes the organization
            // name. For example, "Changes for {0}" with "North Depot" gives "Changes for North
            // Depot".
            Subject = string.Format(Subject, OrganizationName);

            StringBuilder sbBody = new StringBuilder();

            foreach (cms_usp_distributor_lastchange_Result Change in Changes)
            {
                // Each change becomes a heading with the field name, followed by the previous
                // value, the current value and who changed it. An empty list gives an empty body,
                // but the mail is still sent.
                string strBody = string.Format("<p><h3>{0}</h3><hr/><b>Previous Value: </b>{1}<br/><br/><b>Current Value: </b>{2}<br/><br/><b>Changed By: </b>{3}",
                                            Change.Field, Change.OldValue, Change.NewValue, Change.ChangedBy);

                sbBody.Append(strBody);


            }

            bool status = EmailHelper.SendMail(SMTPServer, SMTPPort, UseSSL, User, Password,
                              MailFrom, MailTo, Subject, sbBody.ToString());

            // EmailHelper.SendMail reports failure through its return value, which is turned into
            // an error message here.
            if (!status)
            {
                ShowError("Email does not send due to some error");
            }
        }

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // The components container is created only when the designer adds components, so it
            // can be null.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

    }
}
