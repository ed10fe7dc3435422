/*
 * Loads one distributorship request by the inherited Id into a two-tab checklist, lets the
 * approver move between the tabs, and saves every checklist answer back with an approval or
 * rejection. Load reads the record through DistributorshipService and the sales hierarchy through
 * EmployeeService, and keeps the cheque file name in BlankCheckFile for the image link. Changing
 * tabs turns Approve and Reject on only on the last tab. Both buttons send the same control values
 * to DistributorshipService.SaveOrUpdate; Approve passes 3 and an empty reason, and Reject passes
 * 4 and the reason typed in a modal dialog. On success, the inherited Opener's grid is rebound and
 * the form closes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinTabControl;
using SS.ServerData;
using SS.Services;
using SS.Utils;
using System.Net;
using System.IO;

namespace CMS
{
	public partial class ApprovalRequestEditorForm : BaseForm
	{
		/// <summary>
		/// Blank cheque file name, copied from the record in Load. ulblImage_Click appends it to
		/// the configured storage prefix, and treats null or empty as "no image".
		/// </summary>
		public string BlankCheckFile { get; set; }

		#region Constructor
		public ApprovalRequestEditorForm()
		{
			InitializeComponent();
			// All four amount editors share the Accept_Only_Numeric key handler. Three of them are
			// later read with Convert.ToDecimal when saving.
			uTxtSecurityDepositeAmount.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
			uTxtProposedBusinessVolume.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
			uTxtRequiredCreditLimit.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
			uTxtApprovedCreditLimit.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
		}
		#endregion


		private void ApprovalRequestEditorForm_Load(object sender, EventArgs e)
		{
			// With no Id, or no record for it, every control stays blank. A later Approve or
			// Reject then leaves the header null and shows the save error.
			if (Id != null)
			{
				var distributorship = DistributorshipService.GetById(Id.Value);
				if (distributorship != null)
				{
					uTxtOrganizationName.Text = distributorship.OrganizationName;

					// The hierarchy lookup is keyed on the junior representative. With no junior
					// set, the Group Incharge, Senior and Junior boxes stay empty.
					if (distributorship.JuniorRepresentativeID != null)
					{
						var employee = EmployeeService.GetEmployeeHierarchyByJunior(distributorship.JuniorRepresentativeID.Value);
						if (employee != null)
						{
							uTxtGIC.Text = employee.GroupIncharge;
							uTxtSenior.Text = employee.Senior;
							uTxtJunior.Text = employee.Junior;
						}
					}

					// The stored strings are assigned as option-set values, so a stored "Yes" or
					// "No" selects the item whose DataValue matches. The same holds for proof
					// types such as "Passport".
					this.uOptFilledupPage1MandetoryFields.Value = distributorship.FilledupPage1MandetoryFields;
					this.uOptFilledupPage2MandetoryFields.Value = distributorship.FilledupPage2MandetoryFields;
					this.uOptFilledupPage3MandetoryFields.Value = distributorship.FilledupPage3MandetoryFields;
					this.uOptFilledupPage4MandetoryFields.Value = distributorship.FilledupPage4MandetoryFields;
					this.uOptFilledupPage6MandetoryFields.Value = distributorship.FilledupPage6MandetoryFields;
					this.uOptRepresentativeSignatureOnPage1.Value = distributorship.RepresentativeSignatureOnPage1;
					this.uOptRepresentativePhotographOnPage1.Value = distributorship.RepresentativePhotographOnPage1;
					this.uOptRepresentativeSignatureOnPage6.Value = distributorship.RepresentativeSignatureOnPage6;

					this.uOptIDProofType.Value = distributorship.IDProofType;
					this.uOptIDProofTalliesWIthPAN.Value = distributorship.IDProofTalliesWIthPAN;
					this.uOptIDProofSignedAndStamped.Value = distributorship.IDProofSignedAndStamped;
					this.uOptSeedsLicenseRenewalApplied.Value = distributorship.SeedsLicenseRenewalApplied;
					this.uOptAddressProofType.Value = distributorship.AddressProofType;
					this.uOptAddressProofTalliesWithIDProof.Value = distributorship.AddressProofTalliesWithIDProof;
					this.uOptAddressProofTalliesWIthPAN.Value = distributorship.AddressProofTalliesWIthPAN;
					this.uOptAddressProofSignedAndStamped.Value = distributorship.AddressProofSignedAndStamped;
					this.uOptPANTalliesWithIDProof.Value = distributorship.PANTalliesWithIDProof;
					this.uOptPANSignedAndStamped.Value = distributorship.PANSignedAndStamped;
					this.uOptGSTCertificateTalliesWithIDProof.Value = distributorship.GSTCertificateTalliesWithIDProof;
					this.uOptGSTCertificateSignedAndStamped.Value = distributorship.GSTCertificateSignedAndStamped;
					this.uOptSeedLicenseTalliesWithIDProof.Value = distributorship.SeedLicenseTalliesWithIDProof;
					this.uOptIsSeedLicenseValidFromDate.Value = distributorship.IsSeedLicenseValidFromDate;
					this.uOptSeedLicenseRenewalAppCollected.Value = distributorship.SeedLicenseRenewalAppCollected;
					this.uOptSeedLicenseSignedAndStamped.Value = distributorship.SeedLicenseSignedAndStamped;
					this.uOptBankStatementTalliesWithIDProof.Value = distributorship.BankStatementTalliesWithIDProof;
					this.uOptBankStatementForLast3Months.Value = distributorship.BankStatementForLast3Months;
					this.uOptBankStatementSignificantTransaction.Value = distributorship.BankStatementSignificantTransaction;
					this.uOptBankStatementSignedAndStamped.Value = distributorship.BankStatementSignedAndStamped;
					this.uOptBlankCheque3Leaf.Value = distributorship.BlankCheque3Leaf;
					this.uTxtBankNameOfBlankCheque.Text = distributorship.BankNameOfBlankCheque;
					this.uOptBlankChequeNonCooperativeBank.Value = distributorship.BlankChequeNonCooperativeBank;
					this.uOptBlankChequeValidSignature.Value = distributorship.BlankChequeValidSignature;
					this.uOptBlankChequeContainsNoDate.Value = distributorship.BlankChequeContainsNoDate;
					this.uOptBlankChequeIsNoCrossed.Value = distributorship.BlankChequeIsNoCrossed;
					this.uOptSecurityDepositeCollected.Value = distributorship.SecurityDepositeCollected;
					// A null amount shows as empty. Otherwise "#0.00" always keeps two decimals
					// and at least one integer digit: 12500 shows as "12500.00" and 0.5 as "0.50".
					this.uTxtSecurityDepositeAmount.Text = distributorship.SecurityDepositeAmount != null ? distributorship.SecurityDepositeAmount.Value.ToString("#0.00") : "";
					this.uOptExistingDistributorOfSELRADEX.Value = distributorship.ExistingDistributorOfSELRADEX;
					// The label is bolded only when the stored answer converts to exactly "Yes".
					// This is evaluated once, here at load.
					this.ulblExistingDistributorOfSELRADEX.Appearance.FontData.Bold = (Convert.ToString(uOptExistingDistributorOfSELRADEX.Value) == "Yes" ? Infragistics.Win.DefaultableBoolean.True : Infragistics.Win.DefaultableBoolean.False);
					this.uOptExistingNetworkEffect.Value = distributorship.ExistingNetworkEffect;
					this.uTxtNearestDistributorsName.Text = distributorship.NearestDistributorsName;
					this.uTxtNearestDistributorsDistance.Text = distributorship.NearestDistributorsDistance;
					this.uTxtProposedBusinessVolume.Text = distributorship.ProposedBusinessVolume;
					this.uTxtRequiredCreditLimit.Text = distributorship.RequiredCreditLimit != null ? distributorship.RequiredCreditLimit.Value.ToString("#0.00") : "";
					// Convert.ToString turns a null justification into an empty string rather than
					// leaving Text null.
					this.uTxtRequesterJustification.Text = Convert.ToString(distributorship.RequesterJustification);
					this.BlankCheckFile = distributorship.BlankChequeFile;
				}
			}
		}

		/// <summary>
		/// All six buttons are first reset to the middle-tab state, then the two checks narrow it.
		/// With two tabs, index 0 disables First and Previous. Index 1 equals Count - 1, so it
		/// disables Next and Last and enables Approve and Reject. A tab that is both first and last
		/// gets both sets of rules.
		/// </summary>
		private void uTabControlDistributorship_SelectedTabChanged(object sender, SelectedTabChangedEventArgs e)
		{
			this.uBtnFirst.Enabled = true;
			this.uBtnPrevious.Enabled = true;
			this.uBtnNext.Enabled = true;
			this.uBtnLast.Enabled = true;
			this.uBtnApprove.Enabled = false;
			this.uBtnReject.Enabled = false;

			if (this.uTabControlDistributorship.SelectedTab.Index == 0)
			{
				this.uBtnFirst.Enabled = false;
				this.uBtnPrevious.Enabled = false;
			}
			if (this.uTabControlDistributorship.SelectedTab.Index == this.uTabControlDistributorship.Tabs.Count - 1)
			{
				this.uBtnNext.Enabled = false;
				this.uBtnLast.Enabled = false;
				this.uBtnApprove.Enabled = true;
				this.uBtnReject.Enabled = true;
			}
		}

		private void uBtnFirst_Click(object sender, EventArgs e)
		{
			// Jumps straight to the first tab; the resulting SelectedTabChanged updates the
			// buttons.
			this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[0];
		}

		private void uBtnLast_Click(object sender, EventArgs e)
		{
			// Count - 1 is the last tab, the only one on which Approve and Reject get enabled.
			this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.Tabs.Count - 1];
		}

		private void uBtnPrevious_Click(object sender, EventArgs e)
		{
			// The index guard keeps Previous from going below tab 0 if it is clicked while still
			// enabled.
			if (this.uTabControlDistributorship.SelectedTab.Index > 0)
			{
				this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.SelectedTab.Index - 1];
			}
		}

		private void uBtnNext_Click(object sender, EventArgs e)
		{
			// The upper bound Count - 1 keeps Tabs[Index + 1] in range.
			if (this.uTabControlDistributorship.SelectedTab.Index < this.uTabControlDistributorship.Tabs.Count - 1)
			{
				this.uTabControlDistributorship.SelectedTab = this.uTabControlDistributorship.Tabs[this.uTabControlDistributorship.SelectedTab.Index + 1];
			}
		}

		private void uBtnApprove_Click(object sender, EventArgs e)
		{
			// IsValid shows its own warning, so this only returns. Nothing is saved unless the
			// approved limit and the justification pass.
			if (!IsValid) return;

			cms_distributorship_header cms_distributorship_header = null;
			// Default message, replaced only when a save is actually attempted.
			string information = "Information does not save due to error.";
			if (Id != null)
			{
				// Arguments are positional and must stay in the order SaveOrUpdate declares them.
				// Option sets go through Convert.ToString, so an unselected one sends "".
				// Convert.ToDecimal turns a null editor value into 0. The next-to-last argument,
				// 3, distinguishes this call from Reject's 4.
				cms_distributorship_header = DistributorshipService.SaveOrUpdate(Id.Value
					, Convert.ToString(this.uOptFilledupPage1MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage2MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage3MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage4MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage6MandetoryFields.Value)
					, Convert.ToString(this.uOptRepresentativeSignatureOnPage1.Value)
					, Convert.ToString(this.uOptRepresentativePhotographOnPage1.Value)
					, Convert.ToString(this.uOptRepresentativeSignatureOnPage6.Value)
					, Convert.ToString(this.uOptIDProofType.Value)
					, Convert.ToString(this.uOptIDProofTalliesWIthPAN.Value)
					, Convert.ToString(this.uOptIDProofSignedAndStamped.Value)
					, Convert.ToString(this.uOptSeedsLicenseRenewalApplied.Value)
					, Convert.ToString(this.uOptAddressProofType.Value)
					, Convert.ToString(this.uOptAddressProofTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptAddressProofTalliesWIthPAN.Value)
					, Convert.ToString(this.uOptAddressProofSignedAndStamped.Value)
					, Convert.ToString(this.uOptPANTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptPANSignedAndStamped.Value)
					, Convert.ToString(this.uOptGSTCertificateTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptGSTCertificateSignedAndStamped.Value)
					, Convert.ToString(this.uOptSeedLicenseTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptIsSeedLicenseValidFromDate.Value)
					, Convert.ToString(this.uOptSeedLicenseRenewalAppCollected.Value)
					, Convert.ToString(this.uOptSeedLicenseSignedAndStamped.Value)
					, Convert.ToString(this.uOptBankStatementTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptBankStatementForLast3Months.Value)
					, Convert.ToString(this.uOptBankStatementSignificantTransaction.Value)
					, Convert.ToString(this.uOptBankStatementSignedAndStamped.Value)
					, Convert.ToString(this.uOptBlankCheque3Leaf.Value)
					, Convert.ToString(this.uOptBlankChequeNonCooperativeBank.Value)
					, Convert.ToString(this.uOptBlankChequeValidSignature.Value)
					, Convert.ToString(this.uOptBlankChequeContainsNoDate.Value)
					, Convert.ToString(this.uOptBlankChequeIsNoCrossed.Value)
					, Convert.ToString(this.uOptSecurityDepositeCollected.Value)
					, Convert.ToDecimal(this.uTxtSecurityDepositeAmount.Value)
					, Convert.ToString(this.uOptExistingDistributorOfSELRADEX.Value)
					, Convert.ToString(this.uOptExistingNetworkEffect.Value)
					, this.uTxtNearestDistributorsName.Text
					, this.uTxtNearestDistributorsDistance.Text
					, this.uTxtProposedBusinessVolume.Text
					, Convert.ToDecimal(this.uTxtRequiredCreditLimit.Value)
					, Convert.ToDecimal(this.uTxtApprovedCreditLimit.Value)
					, this.uTxtVerifierJustification.Text
					, DateTime.Now
					, 3
					, ""
				);
				information = "Information saved successfully.";
			}
			// A non-null header is the only sign of success; a null result falls through to the
			// error message.
			if (cms_distributorship_header != null)
			{
				ShowInformation(information);
				// Opener must be an ApprovalRequestViewForm, or the cast throws
				// InvalidCastException. Rebinding there shows the saved status before this form
				// closes.
				if (Opener != null) ((ApprovalRequestViewForm)Opener).BindGridView();
				this.Close();
			}
			else
			{
				information = "Information does not save due to error.";
				ShowError(information);
			}
		}

		/// <summary>
		/// Reject skips IsValid, so it saves whatever the approved limit and justification boxes
		/// hold. It only proceeds when the reason dialog returns OK; closing or cancelling the
		/// dialog saves nothing.
		/// </summary>
		private void uBtnReject_Click(object sender, EventArgs e)
		{
			var frm = new ApprovalRequestRejectionReasonEditorForm();
			if (frm.ShowDialog(this) == DialogResult.OK)
			{
				cms_distributorship_header cms_distributorship_header = null;
				string information = "Information does not save due to error.";
				if (Id != null)
				{
					// Same argument list as Approve, except for status 4 and the reason read from
					// the dialog's uTxtReason after it closed with OK.
					cms_distributorship_header = DistributorshipService.SaveOrUpdate(Id.Value
					, Convert.ToString(this.uOptFilledupPage1MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage2MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage3MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage4MandetoryFields.Value)
					, Convert.ToString(this.uOptFilledupPage6MandetoryFields.Value)
					, Convert.ToString(this.uOptRepresentativeSignatureOnPage1.Value)
					, Convert.ToString(this.uOptRepresentativePhotographOnPage1.Value)
					, Convert.ToString(this.uOptRepresentativeSignatureOnPage6.Value)
					, Convert.ToString(this.uOptIDProofType.Value)
					, Convert.ToString(this.uOptIDProofTalliesWIthPAN.Value)
					, Convert.ToString(this.uOptIDProofSignedAndStamped.Value)
					, Convert.ToString(this.uOptSeedsLicenseRenewalApplied.Value)
					, Convert.ToString(this.uOptAddressProofType.Value)
					, Convert.ToString(this.uOptAddressProofTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptAddressProofTalliesWIthPAN.Value)
					, Convert.ToString(this.uOptAddressProofSignedAndStamped.Value)
					, Convert.ToString(this.uOptPANTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptPANSignedAndStamped.Value)
					, Convert.ToString(this.uOptGSTCertificateTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptGSTCertificateSignedAndStamped.Value)
					, Convert.ToString(this.uOptSeedLicenseTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptIsSeedLicenseValidFromDate.Value)
					, Convert.ToString(this.uOptSeedLicenseRenewalAppCollected.Value)
					, Convert.ToString(this.uOptSeedLicenseSignedAndStamped.Value)
					, Convert.ToString(this.uOptBankStatementTalliesWithIDProof.Value)
					, Convert.ToString(this.uOptBankStatementForLast3Months.Value)
					, Convert.ToString(this.uOptBankStatementSignificantTransaction.Value)
					, Convert.ToString(this.uOptBankStatementSignedAndStamped.Value)
					, Convert.ToString(this.uOptBlankCheque3Leaf.Value)
					, Convert.ToString(this.uOptBlankChequeNonCooperativeBank.Value)
					, Convert.ToString(this.uOptBlankChequeValidSignature.Value)
					, Convert.ToString(this.uOptBlankChequeContainsNoDate.Value)
					, Convert.ToString(this.uOptBlankChequeIsNoCrossed.Value)
					, Convert.ToString(this.uOptSecurityDepositeCollected.Value)
					, Convert.ToDecimal(this.uTxtSecurityDepositeAmount.Value)
					, Convert.ToString(this.uOptExistingDistributorOfSELRADEX.Value)
					, Convert.ToString(this.uOptExistingNetworkEffect.Value)
					, this.uTxtNearestDistributorsName.Text
					, this.uTxtNearestDistributorsDistance.Text
					, this.uTxtProposedBusinessVolume.Text
					, Convert.ToDecimal(this.uTxtRequiredCreditLimit.Value)
					, Convert.ToDecimal(this.uTxtApprovedCreditLimit.Value)
					, this.uTxtVerifierJustification.Text
					, DateTime.Now
					, 4
					, frm.uTxtReason.Text
				);
					information = "Information saved successfully.";
				}
				if (cms_distributorship_header != null)
				{
					ShowInformation(information);
					if (Opener != null) ((ApprovalRequestViewForm)Opener).BindGridView();
					this.Close();
				}
				else
				{
					// Resetting here restores the error text whenever the header is null,
					// including when Id was null.
					information = "Information does not save due to error.";
					ShowError(information);
				}
			}
		}

		private void ulblImage_Click(object sender, EventArgs e)
		{
			if (!string.IsNullOrEmpty(this.BlankCheckFile))
			{
				// The URL is built by plain concatenation, so the configured prefix must already
				// end with any separator the file name needs. For example, a prefix ending in "/"
				// plus "a.jpg" gives ".../a.jpg".
				var awsPath = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
				var request = WebRequest.Create(awsPath + this.BlankCheckFile);
				// Response and stream are both disposed only after the modal viewer closes.
				// Image.FromStream needs its stream open for as long as the image is in use.
				using (var response = request.GetResponse())
				{
					using (var stream = response.GetResponseStream())
					{
						var frm = new ImageViewerForm();
						frm.Text = "Blank Cheque Image";
						frm.uPicImageFile.Image = Image.FromStream(stream);
						frm.ShowDialog(this);
					}
				}
			}
			else
			{
				// Reached when Load found no record, no Id, or an empty BlankChequeFile.
				ShowInformation("No Image available");
			}
		}

		#region Validation
		/// <summary>
		/// A property with side effects: each failing check shows its own warning and stops, so
		/// only the first problem is reported. Order: an empty approved limit, then an unparseable
		/// one, then an empty justification, which also moves focus to that box.
		/// </summary>
		public bool IsValid
		{
			get
			{
				if (string.IsNullOrEmpty(uTxtApprovedCreditLimit.Text))
				{
					ShowWarning("Please enter approved creditlimit");
					return false;
				}
				decimal creditlimit;
				// Parsing uses the current culture with decimal.TryParse defaults. Under en-US,
				// "12,500" parses to 12500, while "abc" fails and triggers the second warning. The
				// parsed value is discarded; saving later reads the editor's Value instead.
				if (!decimal.TryParse(uTxtApprovedCreditLimit.Text, out creditlimit))
				{
					ShowWarning("Please enter valid approved creditlimit");
					return false;
				}
				// Only null or "" is rejected here, so a justification of just spaces passes.
				if (string.IsNullOrEmpty(uTxtVerifierJustification.Text))
				{
					ShowWarning("Please enter justification.");
					uTxtVerifierJustification.Focus();
					return false;
				}
				return true;
			}
		}
		#endregion
	}
}
