using System.Windows.Forms;
#region User Namespaces

using Infragistics.Win.UltraWinTabControl;
using CMS.Properties;

#endregion

namespace CMS
{
    public partial class BrandApprovedDistributorshipEditorForm : BaseForm
    {
        #region Windows Form Designer generated code

        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance106 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem30 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem31 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance127 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance128 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance129 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance130 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem32 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance131 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance132 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem37 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem39 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem40 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem41 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance134 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance136 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance138 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance139 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance140 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance141 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem42 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem43 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem44 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance142 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance143 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance144 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance145 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance146 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance147 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance148 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem45 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem46 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton3 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance149 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton4 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance150 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem47 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem48 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem49 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem50 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance151 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance152 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance153 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance154 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance155 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance156 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance157 = new Infragistics.Win.Appearance();

            UltraTab utObjOne = new UltraTab();
            UltraTab utObjTwo = new UltraTab();
            UltraTab utObjThree = new UltraTab();
            UltraTab utObjFour = new UltraTab();
            UltraTab utObjFive = new UltraTab();
            UltraTab utObjSix = new UltraTab();

            this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox1 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbCompany = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbJNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbSNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbGIC = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRepresentativeName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptRepresentativeType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptNatureOfEntity = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel13 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOtherNatureOfEntity = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.lblUpload = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPostalAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptTypeOfLocation = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel14 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox4 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptCommunicationMode = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel20 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEmail = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel18 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtWhatsAppNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtResidenceNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOfficeNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraTabPageControl5 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.uOptHasRegisteredGST = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraGroupBox6 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtMicronutrientIssuedBy = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel28 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel29 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMicronutrientValidUpto = new Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit();
            this.uTxtMicronutrientLicenseNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel30 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptHasCompositeGST = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uTxtGSTNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel24 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel23 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel22 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptPesticideLicenseRenewalApplied = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel181 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPesticideIssuedBy = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel27 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel26 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPesticideLicenseValidUpto = new Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit();
            this.uTxtPesticideLicenseNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel25 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox20 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtDOB = new Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit();
            this.ultraLabel165 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraPanel1 = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel180 = new Infragistics.Win.Misc.UltraLabel();
            this.uBtnAuthorizedPersonPhotoRemove = new Infragistics.Win.Misc.UltraButton();
            this.uBtnAuthorizedPersonPhotoBrowse = new Infragistics.Win.Misc.UltraButton();
            this.uPicAuthorizedPersonPhoto = new Infragistics.Win.UltraWinEditors.UltraPictureBox();
            this.uOptAuthorizedPersonRelationship = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel32 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel34 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtAuthorizedPersonPhoto = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtAuthorizedPersonName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptAuthorizedPersonGender = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel33 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtAreaOfOperation = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel58 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.uOptHasCCODBankFacility = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptPaidThrough = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel93 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtChequeNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel94 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel92 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSecurityDeposite = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtCCODLimitInLakhs = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel91 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtCCODBranchNameWithAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel90 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtCCODBankName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel89 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel88 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox17 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptPrimaryAccountType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel87 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryAccountNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel86 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryIFSCode = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel85 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBankName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel84 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBranchNameWithAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel83 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl6 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.uGrpBoxELVOVEL = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtELVOVELBlankChequeFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptELVOVELBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel161 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel163 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel172 = new Infragistics.Win.Misc.UltraLabel();
            this.uGrpBoxSELRADEX = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtSELRADEXBlankChequeFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptSELRADEXBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel143 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel140 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnSave = new Infragistics.Win.Misc.UltraButton();
            this.uBtnLast = new Infragistics.Win.Misc.UltraButton();
            this.uBtnNext = new Infragistics.Win.Misc.UltraButton();
            this.uBtnPrevious = new Infragistics.Win.Misc.UltraButton();
            this.uBtnFirst = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.panelBody = new Infragistics.Win.Misc.UltraPanel();
            this.uTabControlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();

            this.ultraTabPageControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbCompany)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            this.ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).BeginInit();
            this.ultraGroupBox4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).BeginInit();
            this.ultraTabPageControl5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox6)).BeginInit();
            this.ultraGroupBox6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientIssuedBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientLicenseNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalApplied)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideIssuedBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseNo)).BeginInit();
            this.ultraTabPageControl4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).BeginInit();
            this.ultraGroupBox20.SuspendLayout();
            this.ultraPanel1.ClientArea.SuspendLayout();
            this.ultraPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).BeginInit();
            this.ultraTabPageControl3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox17)).BeginInit();
            this.ultraGroupBox17.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).BeginInit();
            this.ultraTabPageControl6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxELVOVEL)).BeginInit();
            this.uGrpBoxELVOVEL.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBlankChequeFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxSELRADEX)).BeginInit();
            this.uGrpBoxSELRADEX.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSELRADEXBlankChequeFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankCheque3Leaf)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.panelBody.ClientArea.SuspendLayout();
            this.panelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).BeginInit();
            this.uTabControlDistributorship.SuspendLayout();
            this.SuspendLayout();
            // 
            // ultraTabPageControl1
            // 
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox1);
            this.ultraTabPageControl1.Location = new System.Drawing.Point(0, 0);
            this.ultraTabPageControl1.Name = "ultraTabPageControl1";
            this.ultraTabPageControl1.Size = new System.Drawing.Size(499, 459);
            // 
            // ultraGroupBox1
            // 
            this.ultraGroupBox1.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox1.Controls.Add(this.uCmbCompany);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel4);
            this.ultraGroupBox1.Controls.Add(this.uCmbJNR);
            this.ultraGroupBox1.Controls.Add(this.uCmbSNR);
            this.ultraGroupBox1.Controls.Add(this.uCmbGIC);
            this.ultraGroupBox1.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox1.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox1.Controls.Add(this.uOptRepresentativeType);
            this.ultraGroupBox1.Controls.Add(this.uOptNatureOfEntity);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel7);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel8);
            this.ultraGroupBox1.Controls.Add(this.uTxtOtherNatureOfEntity);
            this.ultraGroupBox1.Controls.Add(this.lblUpload);
            this.ultraGroupBox1.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox1.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(482, 359);
            this.ultraGroupBox1.TabIndex = 0;
            this.ultraGroupBox1.Text = "Baisc Information";
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel3.Location = new System.Drawing.Point(7, 238);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(167, 16);
            this.ultraLabel3.TabIndex = 59;
            this.ultraLabel3.Text = "Registration For the Company";
            // 
            // uCmbCompany
            // 
            this.uCmbCompany.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbCompany.Location = new System.Drawing.Point(189, 234);
            this.uCmbCompany.Name = "uCmbCompany";
            this.uCmbCompany.ReadOnly = true;
            this.uCmbCompany.Size = new System.Drawing.Size(265, 23);
            this.uCmbCompany.TabIndex = 6;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel1.Location = new System.Drawing.Point(60, 328);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel1.TabIndex = 57;
            this.ultraLabel1.Text = "Junior";
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel2.Location = new System.Drawing.Point(58, 299);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel2.TabIndex = 56;
            this.ultraLabel2.Text = "Senior";
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel4.Location = new System.Drawing.Point(7, 270);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel4.TabIndex = 55;
            this.ultraLabel4.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbJNR.Location = new System.Drawing.Point(103, 324);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.ReadOnly = true;
            this.uCmbJNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbJNR.TabIndex = 9;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbSNR.Location = new System.Drawing.Point(103, 295);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.ReadOnly = true;
            this.uCmbSNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbSNR.TabIndex = 8;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbGIC.Location = new System.Drawing.Point(103, 266);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.ReadOnly = true;
            this.uCmbGIC.Size = new System.Drawing.Size(233, 23);
            this.uCmbGIC.TabIndex = 7;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(218, 48);
            this.uTxtPANNo.MaxLength = 10;
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(236, 23);
            this.uTxtPANNo.TabIndex = 1;
            // 
            // ultraLabel6
            // 
            appearance63.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel6.Appearance = appearance63;
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel6.Location = new System.Drawing.Point(7, 52);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel6.TabIndex = 46;
            this.ultraLabel6.Text = "Income Tax Permanent Account No* ";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(276, 96);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(178, 23);
            this.uTxtRepresentativeName.TabIndex = 4;
            // 
            // uOptRepresentativeType
            // 
            this.uOptRepresentativeType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Proprietor";
            valueListItem5.DisplayText = "Proprietor";
            valueListItem6.DataValue = "Managing Partner";
            valueListItem6.DisplayText = "Managing Partner";
            valueListItem7.DataValue = "Director";
            valueListItem7.DisplayText = "Director";
            appearance10.TextHAlignAsString = "Left";
            valueListItem8.Appearance = appearance10;
            valueListItem8.DataValue = "Authorised Signatory";
            valueListItem8.DisplayText = "Authorised Signatory";
            this.uOptRepresentativeType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7,
            valueListItem8});
            this.uOptRepresentativeType.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeType.ItemSpacingVertical = 3;
            this.uOptRepresentativeType.Location = new System.Drawing.Point(276, 125);
            this.uOptRepresentativeType.Name = "uOptRepresentativeType";
            this.uOptRepresentativeType.Size = new System.Drawing.Size(133, 84);
            this.uOptRepresentativeType.TabIndex = 5;
            // 
            // uOptNatureOfEntity
            // 
            this.uOptNatureOfEntity.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Sole Proprietorship";
            valueListItem9.DisplayText = "Sole Proprietorship";
            valueListItem10.DataValue = "Partnership";
            valueListItem10.DisplayText = "Partnership";
            valueListItem11.DataValue = "Private Limited Co.";
            valueListItem11.DisplayText = "Private Limited Co.";
            appearance66.TextHAlignAsString = "Left";
            valueListItem12.Appearance = appearance66;
            valueListItem12.DataValue = "Cooperative/Society";
            valueListItem12.DisplayText = "Cooperative/Society";
            valueListItem13.DataValue = "Others";
            valueListItem13.DisplayText = "Others";
            this.uOptNatureOfEntity.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10,
            valueListItem11,
            valueListItem12,
            valueListItem13});
            this.uOptNatureOfEntity.ItemSpacingHorizontal = 10;
            this.uOptNatureOfEntity.ItemSpacingVertical = 3;
            this.uOptNatureOfEntity.Location = new System.Drawing.Point(25, 99);
            this.uOptNatureOfEntity.Name = "uOptNatureOfEntity";
            this.uOptNatureOfEntity.Size = new System.Drawing.Size(133, 95);
            this.uOptNatureOfEntity.TabIndex = 2;
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel13.Location = new System.Drawing.Point(19, 203);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(50, 17);
            this.ultraLabel13.TabIndex = 9;
            this.ultraLabel13.Text = "Specify";
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Location = new System.Drawing.Point(257, 77);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel7.TabIndex = 41;
            this.ultraLabel7.Text = "Name of Representative*";
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Location = new System.Drawing.Point(7, 80);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(119, 16);
            this.ultraLabel8.TabIndex = 41;
            this.ultraLabel8.Text = "Nature of the Entity*";
            // 
            // uTxtOtherNatureOfEntity
            // 
            this.uTxtOtherNatureOfEntity.Location = new System.Drawing.Point(70, 199);
            this.uTxtOtherNatureOfEntity.Name = "uTxtOtherNatureOfEntity";
            this.uTxtOtherNatureOfEntity.Size = new System.Drawing.Size(139, 23);
            this.uTxtOtherNatureOfEntity.TabIndex = 3;
            // 
            // lblUpload
            // 
            appearance77.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance77;
            this.lblUpload.AutoSize = true;
            this.lblUpload.Font = new System.Drawing.Font("Tahoma", 9F);
            this.lblUpload.Location = new System.Drawing.Point(7, 23);
            this.lblUpload.Name = "lblUpload";
            this.lblUpload.Size = new System.Drawing.Size(151, 16);
            this.lblUpload.TabIndex = 39;
            this.lblUpload.Text = "Name of the Organization*";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(164, 19);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.ReadOnly = true;
            this.uTxtOrganizationName.Size = new System.Drawing.Size(290, 23);
            this.uTxtOrganizationName.TabIndex = 0;
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox2);
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox4);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(499, 459);
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtPostalAddressPIN);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel11);
            this.ultraGroupBox2.Controls.Add(this.uCmbPostalAddressState);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel10);
            this.ultraGroupBox2.Controls.Add(this.uCmbPostalAddressDistrict);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel9);
            this.ultraGroupBox2.Controls.Add(this.uTxtPostalAddressPO);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox2.Controls.Add(this.uTxtPostalAddressStreet);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel12);
            this.ultraGroupBox2.Controls.Add(this.uOptTypeOfLocation);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel14);
            this.ultraGroupBox2.Location = new System.Drawing.Point(8, 209);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(464, 157);
            this.ultraGroupBox2.TabIndex = 1;
            this.ultraGroupBox2.Text = "Full Postal Address for Correspondence*";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(280, 127);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPIN.TabIndex = 5;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel11.Location = new System.Drawing.Point(244, 131);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // uCmbPostalAddressState
            // 
            this.uCmbPostalAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbPostalAddressState.Location = new System.Drawing.Point(53, 126);
            this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressState.TabIndex = 4;
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel10.Location = new System.Drawing.Point(6, 130);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // uCmbPostalAddressDistrict
            // 
            this.uCmbPostalAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(280, 98);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 3;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel9.Location = new System.Drawing.Point(227, 102);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(53, 97);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPO.TabIndex = 2;
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel5.Location = new System.Drawing.Point(6, 101);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel5.TabIndex = 7;
            this.ultraLabel5.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(92, 46);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPostalAddressStreet.TabIndex = 1;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.AutoSize = true;
            this.ultraLabel12.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel12.Location = new System.Drawing.Point(6, 46);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel12.TabIndex = 5;
            this.ultraLabel12.Text = "Street Name: ";
            // 
            // uOptTypeOfLocation
            // 
            this.uOptTypeOfLocation.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem19.DataValue = "Office";
            valueListItem19.DisplayText = "Office";
            valueListItem20.DataValue = "Shop";
            valueListItem20.DisplayText = "Shop";
            valueListItem21.DataValue = "Godown";
            valueListItem21.DisplayText = "Godown";
            appearance95.TextHAlignAsString = "Left";
            valueListItem22.Appearance = appearance95;
            valueListItem22.DataValue = "Residence";
            valueListItem22.DisplayText = "Residence";
            this.uOptTypeOfLocation.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20,
            valueListItem21,
            valueListItem22});
            this.uOptTypeOfLocation.ItemSpacingHorizontal = 10;
            this.uOptTypeOfLocation.Location = new System.Drawing.Point(121, 23);
            this.uOptTypeOfLocation.Name = "uOptTypeOfLocation";
            this.uOptTypeOfLocation.Size = new System.Drawing.Size(289, 17);
            this.uOptTypeOfLocation.TabIndex = 0;
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.AutoSize = true;
            this.ultraLabel14.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel14.Location = new System.Drawing.Point(6, 23);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(100, 16);
            this.ultraLabel14.TabIndex = 3;
            this.ultraLabel14.Text = "Type of Location:";
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.uOptCommunicationMode);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel20);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox4.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox4.Controls.Add(this.uTxtWhatsAppNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox4.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox4.Controls.Add(this.uTxtResidenceNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox4.Controls.Add(this.uTxtOfficeNo);
            this.ultraGroupBox4.Location = new System.Drawing.Point(8, 16);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(464, 187);
            this.ultraGroupBox4.TabIndex = 0;
            this.ultraGroupBox4.Text = "Contact Information";
            // 
            // uOptCommunicationMode
            // 
            this.uOptCommunicationMode.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem25.DataValue = "Email";
            valueListItem25.DisplayText = "Email";
            valueListItem26.DataValue = "Phone";
            valueListItem26.DisplayText = "Phone";
            valueListItem27.DataValue = "WhatsApp";
            valueListItem27.DisplayText = "WhatsApp";
            this.uOptCommunicationMode.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26,
            valueListItem27});
            this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
            this.uOptCommunicationMode.Location = new System.Drawing.Point(234, 165);
            this.uOptCommunicationMode.Name = "uOptCommunicationMode";
            this.uOptCommunicationMode.Size = new System.Drawing.Size(208, 17);
            this.uOptCommunicationMode.TabIndex = 5;
            // 
            // ultraLabel20
            // 
            appearance106.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel20.Appearance = appearance106;
            this.ultraLabel20.AutoSize = true;
            this.ultraLabel20.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel20.Location = new System.Drawing.Point(16, 165);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(195, 16);
            this.ultraLabel20.TabIndex = 37;
            this.ultraLabel20.Text = "Preferred mode of communication: ";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel19.Location = new System.Drawing.Point(14, 136);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 17;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(82, 132);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.Size = new System.Drawing.Size(360, 23);
            this.uTxtEmail.TabIndex = 4;
            // 
            // ultraLabel18
            // 
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel18.Location = new System.Drawing.Point(239, 83);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel18.TabIndex = 16;
            this.ultraLabel18.Text = "WhatsApp No:";
            // 
            // uTxtWhatsAppNo
            // 
            this.uTxtWhatsAppNo.Location = new System.Drawing.Point(252, 102);
            this.uTxtWhatsAppNo.MaxLength = 10;
            this.uTxtWhatsAppNo.Name = "uTxtWhatsAppNo";
            this.uTxtWhatsAppNo.Size = new System.Drawing.Size(190, 23);
            this.uTxtWhatsAppNo.TabIndex = 3;
            // 
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel17.Location = new System.Drawing.Point(14, 83);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(70, 16);
            this.ultraLabel17.TabIndex = 13;
            this.ultraLabel17.Text = "Mobile No*:";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(27, 102);
            this.uTxtMobileNo.MaxLength = 10;
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.Size = new System.Drawing.Size(190, 23);
            this.uTxtMobileNo.TabIndex = 2;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel16.Location = new System.Drawing.Point(14, 56);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(185, 16);
            this.ultraLabel16.TabIndex = 11;
            this.ultraLabel16.Text = "Residence Landline: (STD Code): ";
            // 
            // uTxtResidenceNo
            // 
            this.uTxtResidenceNo.Location = new System.Drawing.Point(217, 52);
            this.uTxtResidenceNo.MaxLength = 11;
            this.uTxtResidenceNo.Name = "uTxtResidenceNo";
            this.uTxtResidenceNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtResidenceNo.TabIndex = 1;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel15.Location = new System.Drawing.Point(14, 27);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(197, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Text = "Ofﬁce /Shop Landline: (STD Code): ";
            // 
            // uTxtOfficeNo
            // 
            this.uTxtOfficeNo.Location = new System.Drawing.Point(217, 23);
            this.uTxtOfficeNo.MaxLength = 11;
            this.uTxtOfficeNo.Name = "uTxtOfficeNo";
            this.uTxtOfficeNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtOfficeNo.TabIndex = 0;
            // 
            // ultraTabPageControl5
            // 
            this.ultraTabPageControl5.Controls.Add(this.uOptHasRegisteredGST);
            this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox6);
            this.ultraTabPageControl5.Controls.Add(this.uOptHasCompositeGST);
            this.ultraTabPageControl5.Controls.Add(this.uTxtGSTNo);
            this.ultraTabPageControl5.Controls.Add(this.ultraLabel24);
            this.ultraTabPageControl5.Controls.Add(this.ultraLabel23);
            this.ultraTabPageControl5.Controls.Add(this.ultraLabel22);
            this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox3);
            this.ultraTabPageControl5.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl5.Name = "ultraTabPageControl5";
            this.ultraTabPageControl5.Size = new System.Drawing.Size(499, 459);
            // 
            // uOptHasRegisteredGST
            // 
            this.uOptHasRegisteredGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem30.DataValue = "Yes";
            valueListItem30.DisplayText = "Yes";
            valueListItem31.DataValue = "No";
            valueListItem31.DisplayText = "No";
            this.uOptHasRegisteredGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem30,
            valueListItem31});
            this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
            this.uOptHasRegisteredGST.Location = new System.Drawing.Point(241, 20);
            this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
            this.uOptHasRegisteredGST.Size = new System.Drawing.Size(95, 17);
            this.uOptHasRegisteredGST.TabIndex = 0;
            // 
            // ultraGroupBox6
            // 
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientIssuedBy);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel28);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel29);
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientValidUpto);
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientLicenseNo);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel30);
            this.ultraGroupBox6.Location = new System.Drawing.Point(6, 200);
            this.ultraGroupBox6.Name = "ultraGroupBox6";
            this.ultraGroupBox6.Size = new System.Drawing.Size(488, 75);
            this.ultraGroupBox6.TabIndex = 4;
            this.ultraGroupBox6.Text = "Micronutrient ";
            // 
            // uTxtMicronutrientIssuedBy
            // 
            this.uTxtMicronutrientIssuedBy.Location = new System.Drawing.Point(330, 44);
            this.uTxtMicronutrientIssuedBy.Name = "uTxtMicronutrientIssuedBy";
            this.uTxtMicronutrientIssuedBy.Size = new System.Drawing.Size(136, 23);
            this.uTxtMicronutrientIssuedBy.TabIndex = 2;
            // 
            // ultraLabel28
            // 
            this.ultraLabel28.AutoSize = true;
            this.ultraLabel28.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel28.Location = new System.Drawing.Point(321, 24);
            this.ultraLabel28.Name = "ultraLabel28";
            this.ultraLabel28.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel28.TabIndex = 13;
            this.ultraLabel28.Text = "Issued By: ";
            // 
            // ultraLabel29
            // 
            this.ultraLabel29.AutoSize = true;
            this.ultraLabel29.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel29.Location = new System.Drawing.Point(162, 24);
            this.ultraLabel29.Name = "ultraLabel29";
            this.ultraLabel29.Size = new System.Drawing.Size(65, 16);
            this.ultraLabel29.TabIndex = 12;
            this.ultraLabel29.Text = "Valid Upto:";
            // 
            // uTxtMicronutrientValidUpto
            // 
            this.uTxtMicronutrientValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtMicronutrientValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtMicronutrientValidUpto.InputMask = "##/##/####";
            this.uTxtMicronutrientValidUpto.Location = new System.Drawing.Point(173, 44);
            this.uTxtMicronutrientValidUpto.Name = "uTxtMicronutrientValidUpto";
            this.uTxtMicronutrientValidUpto.Size = new System.Drawing.Size(136, 22);
            this.uTxtMicronutrientValidUpto.TabIndex = 1;
            this.uTxtMicronutrientValidUpto.Text = "__/__/____";
            // 
            // uTxtMicronutrientLicenseNo
            // 
            this.uTxtMicronutrientLicenseNo.Location = new System.Drawing.Point(16, 44);
            this.uTxtMicronutrientLicenseNo.Name = "uTxtMicronutrientLicenseNo";
            this.uTxtMicronutrientLicenseNo.Size = new System.Drawing.Size(136, 23);
            this.uTxtMicronutrientLicenseNo.TabIndex = 0;
            // 
            // ultraLabel30
            // 
            this.ultraLabel30.AutoSize = true;
            this.ultraLabel30.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel30.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel30.Name = "ultraLabel30";
            this.ultraLabel30.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel30.TabIndex = 9;
            this.ultraLabel30.Text = "Licence No:";
            // 
            // uOptHasCompositeGST
            // 
            this.uOptHasCompositeGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem32.DataValue = "Yes";
            valueListItem32.DisplayText = "Yes";
            valueListItem33.DataValue = "No";
            valueListItem33.DisplayText = "No";
            this.uOptHasCompositeGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem32,
            valueListItem33});
            this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
            this.uOptHasCompositeGST.Location = new System.Drawing.Point(393, 45);
            this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
            this.uOptHasCompositeGST.Size = new System.Drawing.Size(95, 17);
            this.uOptHasCompositeGST.TabIndex = 1;
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(58, 66);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.Size = new System.Drawing.Size(186, 23);
            this.uTxtGSTNo.TabIndex = 2;
            // 
            // ultraLabel24
            // 
            appearance127.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance127;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel24.Location = new System.Drawing.Point(6, 70);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel24.TabIndex = 85;
            this.ultraLabel24.Text = "GST No: ";
            // 
            // ultraLabel23
            // 
            appearance128.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel23.Appearance = appearance128;
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel23.Location = new System.Drawing.Point(6, 45);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(372, 16);
            this.ultraLabel23.TabIndex = 84;
            this.ultraLabel23.Text = "If yes, is the applicant registered under Composite Scheme of GST:";
            // 
            // ultraLabel22
            // 
            appearance129.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel22.Appearance = appearance129;
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel22.Location = new System.Drawing.Point(6, 20);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel22.TabIndex = 83;
            this.ultraLabel22.Text = "Is the applicant registered under GST*: ";
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uOptPesticideLicenseRenewalApplied);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel181);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideIssuedBy);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel27);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel26);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseValidUpto);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseNo);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel25);
            this.ultraGroupBox3.Location = new System.Drawing.Point(6, 95);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(488, 99);
            this.ultraGroupBox3.TabIndex = 3;
            this.ultraGroupBox3.Text = "Pesticide";
            // 
            // uOptPesticideLicenseRenewalApplied
            // 
            this.uOptPesticideLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem34.DataValue = "Yes";
            valueListItem34.DisplayText = "Yes";
            valueListItem35.DataValue = "No";
            valueListItem35.DisplayText = "No";
            this.uOptPesticideLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem34,
            valueListItem35});
            this.uOptPesticideLicenseRenewalApplied.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseRenewalApplied.Location = new System.Drawing.Point(207, 74);
            this.uOptPesticideLicenseRenewalApplied.Name = "uOptPesticideLicenseRenewalApplied";
            this.uOptPesticideLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseRenewalApplied.TabIndex = 3;
            // 
            // ultraLabel181
            // 
            this.ultraLabel181.AutoSize = true;
            this.ultraLabel181.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel181.Name = "ultraLabel181";
            this.ultraLabel181.Size = new System.Drawing.Size(187, 16);
            this.ultraLabel181.TabIndex = 81;
            this.ultraLabel181.Text = "Has the party applied for renewal";
            // 
            // uTxtPesticideIssuedBy
            // 
            this.uTxtPesticideIssuedBy.Location = new System.Drawing.Point(330, 43);
            this.uTxtPesticideIssuedBy.Name = "uTxtPesticideIssuedBy";
            this.uTxtPesticideIssuedBy.Size = new System.Drawing.Size(136, 23);
            this.uTxtPesticideIssuedBy.TabIndex = 2;
            // 
            // ultraLabel27
            // 
            this.ultraLabel27.AutoSize = true;
            this.ultraLabel27.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel27.Location = new System.Drawing.Point(321, 24);
            this.ultraLabel27.Name = "ultraLabel27";
            this.ultraLabel27.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel27.TabIndex = 13;
            this.ultraLabel27.Text = "Issued By: ";
            // 
            // ultraLabel26
            // 
            this.ultraLabel26.AutoSize = true;
            this.ultraLabel26.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel26.Location = new System.Drawing.Point(162, 24);
            this.ultraLabel26.Name = "ultraLabel26";
            this.ultraLabel26.Size = new System.Drawing.Size(65, 16);
            this.ultraLabel26.TabIndex = 12;
            this.ultraLabel26.Text = "Valid Upto:";
            // 
            // uTxtPesticideLicenseValidUpto
            // 
            this.uTxtPesticideLicenseValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtPesticideLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtPesticideLicenseValidUpto.InputMask = "##/##/####";
            this.uTxtPesticideLicenseValidUpto.Location = new System.Drawing.Point(173, 43);
            this.uTxtPesticideLicenseValidUpto.Name = "uTxtPesticideLicenseValidUpto";
            this.uTxtPesticideLicenseValidUpto.Size = new System.Drawing.Size(136, 22);
            this.uTxtPesticideLicenseValidUpto.TabIndex = 1;
            this.uTxtPesticideLicenseValidUpto.Text = "__/__/____";
            // 
            // uTxtPesticideLicenseNo
            // 
            this.uTxtPesticideLicenseNo.Location = new System.Drawing.Point(16, 43);
            this.uTxtPesticideLicenseNo.Name = "uTxtPesticideLicenseNo";
            this.uTxtPesticideLicenseNo.Size = new System.Drawing.Size(136, 23);
            this.uTxtPesticideLicenseNo.TabIndex = 0;
            // 
            // ultraLabel25
            // 
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel25.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel25.TabIndex = 9;
            this.ultraLabel25.Text = "Licence No:";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox20);
            this.ultraTabPageControl4.Controls.Add(this.uTxtAreaOfOperation);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel58);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(499, 459);
            // 
            // ultraGroupBox20
            // 
            this.ultraGroupBox20.Controls.Add(this.uTxtDOB);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel165);
            this.ultraGroupBox20.Controls.Add(this.ultraPanel1);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonRelationship);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel32);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel34);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonPhoto);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonName);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonGender);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel33);
            this.ultraGroupBox20.Location = new System.Drawing.Point(8, 20);
            this.ultraGroupBox20.Name = "ultraGroupBox20";
            this.ultraGroupBox20.Size = new System.Drawing.Size(464, 235);
            this.ultraGroupBox20.TabIndex = 0;
            this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
            // 
            // uTxtDOB
            // 
            this.uTxtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtDOB.InputMask = "##/##/####";
            this.uTxtDOB.Location = new System.Drawing.Point(281, 82);
            this.uTxtDOB.Name = "uTxtDOB";
            this.uTxtDOB.Size = new System.Drawing.Size(163, 22);
            this.uTxtDOB.TabIndex = 2;
            this.uTxtDOB.Text = "//";
            // 
            // ultraLabel165
            // 
            appearance20.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel165.Appearance = appearance20;
            this.ultraLabel165.AutoSize = true;
            this.ultraLabel165.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel165.Location = new System.Drawing.Point(170, 86);
            this.ultraLabel165.Name = "ultraLabel165";
            this.ultraLabel165.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel165.TabIndex = 55;
            this.ultraLabel165.Text = "Date Of Birth*";
            // 
            // ultraPanel1
            // 
            this.ultraPanel1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            // 
            // ultraPanel1.ClientArea
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.ultraLabel180);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoRemove);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoBrowse);
            this.ultraPanel1.ClientArea.Controls.Add(this.uPicAuthorizedPersonPhoto);
            this.ultraPanel1.Location = new System.Drawing.Point(6, 21);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(158, 206);
            this.ultraPanel1.TabIndex = 4;
            // 
            // ultraLabel180
            // 
            appearance21.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel180.Appearance = appearance21;
            this.ultraLabel180.AutoSize = true;
            this.ultraLabel180.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel180.Location = new System.Drawing.Point(6, 3);
            this.ultraLabel180.Name = "ultraLabel180";
            this.ultraLabel180.Size = new System.Drawing.Size(145, 16);
            this.ultraLabel180.TabIndex = 53;
            this.ultraLabel180.Text = "Authorized Person Photo*";
            // 
            // uBtnAuthorizedPersonPhotoRemove
            // 
            appearance133.Image = global::CMS.Properties.Resources.Delete;
            this.uBtnAuthorizedPersonPhotoRemove.Appearance = appearance133;
            this.uBtnAuthorizedPersonPhotoRemove.Location = new System.Drawing.Point(80, 172);
            this.uBtnAuthorizedPersonPhotoRemove.Name = "uBtnAuthorizedPersonPhotoRemove";
            this.uBtnAuthorizedPersonPhotoRemove.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoRemove.TabIndex = 1;
            this.uBtnAuthorizedPersonPhotoRemove.Text = "Remove";
            this.uBtnAuthorizedPersonPhotoRemove.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoRemove_Click);
            // 
            // uBtnAuthorizedPersonPhotoBrowse
            // 
            appearance134.Image = global::CMS.Properties.Resources.open_folder;
            this.uBtnAuthorizedPersonPhotoBrowse.Appearance = appearance134;
            this.uBtnAuthorizedPersonPhotoBrowse.Location = new System.Drawing.Point(5, 172);
            this.uBtnAuthorizedPersonPhotoBrowse.Name = "uBtnAuthorizedPersonPhotoBrowse";
            this.uBtnAuthorizedPersonPhotoBrowse.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoBrowse.TabIndex = 0;
            this.uBtnAuthorizedPersonPhotoBrowse.Text = "Browse";
            this.uBtnAuthorizedPersonPhotoBrowse.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoBrowse_Click);
            // 
            // uPicAuthorizedPersonPhoto
            // 
            this.uPicAuthorizedPersonPhoto.BackColor = System.Drawing.SystemColors.Control;
            this.uPicAuthorizedPersonPhoto.BorderShadowColor = System.Drawing.Color.Black;
            this.uPicAuthorizedPersonPhoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uPicAuthorizedPersonPhoto.Location = new System.Drawing.Point(5, 22);
            this.uPicAuthorizedPersonPhoto.Name = "uPicAuthorizedPersonPhoto";
            this.uPicAuthorizedPersonPhoto.Size = new System.Drawing.Size(148, 150);
            this.uPicAuthorizedPersonPhoto.TabIndex = 31;
            // 
            // uOptAuthorizedPersonRelationship
            // 
            this.uOptAuthorizedPersonRelationship.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem36.DataValue = "Owner";
            valueListItem36.DisplayText = "Owner";
            valueListItem37.DataValue = "Partner";
            valueListItem37.DisplayText = "Partner";
            valueListItem38.DataValue = "Director";
            valueListItem38.DisplayText = "Director";
            valueListItem39.DataValue = "Others";
            valueListItem39.DisplayText = "Others";
            this.uOptAuthorizedPersonRelationship.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem36,
            valueListItem37,
            valueListItem38,
            valueListItem39});
            this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonRelationship.Location = new System.Drawing.Point(178, 141);
            this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
            this.uOptAuthorizedPersonRelationship.Size = new System.Drawing.Size(281, 17);
            this.uOptAuthorizedPersonRelationship.TabIndex = 3;
            // 
            // ultraLabel32
            // 
            appearance130.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel32.Appearance = appearance130;
            this.ultraLabel32.AutoSize = true;
            this.ultraLabel32.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel32.Location = new System.Drawing.Point(170, 28);
            this.ultraLabel32.Name = "ultraLabel32";
            this.ultraLabel32.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel32.TabIndex = 49;
            this.ultraLabel32.Text = "Name*: ";
            // 
            // ultraLabel34
            // 
            appearance131.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel34.Appearance = appearance131;
            this.ultraLabel34.AutoSize = true;
            this.ultraLabel34.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel34.Location = new System.Drawing.Point(170, 119);
            this.ultraLabel34.Name = "ultraLabel34";
            this.ultraLabel34.Size = new System.Drawing.Size(161, 16);
            this.ultraLabel34.TabIndex = 53;
            this.ultraLabel34.Text = "Relationship with applicant*: ";
            // 
            // uTxtAuthorizedPersonPhoto
            // 
            this.uTxtAuthorizedPersonPhoto.Location = new System.Drawing.Point(170, 201);
            this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
            this.uTxtAuthorizedPersonPhoto.Size = new System.Drawing.Size(274, 23);
            this.uTxtAuthorizedPersonPhoto.TabIndex = 5;
            this.uTxtAuthorizedPersonPhoto.Visible = false;
            // 
            // uTxtAuthorizedPersonName
            // 
            this.uTxtAuthorizedPersonName.Location = new System.Drawing.Point(231, 24);
            this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
            this.uTxtAuthorizedPersonName.Size = new System.Drawing.Size(211, 23);
            this.uTxtAuthorizedPersonName.TabIndex = 0;
            // 
            // uOptAuthorizedPersonGender
            // 
            this.uOptAuthorizedPersonGender.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem40.DataValue = "Male";
            valueListItem40.DisplayText = "Male";
            valueListItem41.DataValue = "Female";
            valueListItem41.DisplayText = "Female";
            this.uOptAuthorizedPersonGender.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem40,
            valueListItem41});
            this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonGender.Location = new System.Drawing.Point(231, 55);
            this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
            this.uOptAuthorizedPersonGender.Size = new System.Drawing.Size(129, 17);
            this.uOptAuthorizedPersonGender.TabIndex = 1;
            // 
            // ultraLabel33
            // 
            appearance132.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel33.Appearance = appearance132;
            this.ultraLabel33.AutoSize = true;
            this.ultraLabel33.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel33.Location = new System.Drawing.Point(170, 55);
            this.ultraLabel33.Name = "ultraLabel33";
            this.ultraLabel33.Size = new System.Drawing.Size(55, 16);
            this.ultraLabel33.TabIndex = 51;
            this.ultraLabel33.Text = "Gender*: ";
            // 
            // uTxtAreaOfOperation
            // 
            this.uTxtAreaOfOperation.Location = new System.Drawing.Point(36, 281);
            this.uTxtAreaOfOperation.Multiline = true;
            this.uTxtAreaOfOperation.Name = "uTxtAreaOfOperation";
            this.uTxtAreaOfOperation.Size = new System.Drawing.Size(436, 53);
            this.uTxtAreaOfOperation.TabIndex = 1;
            // 
            // ultraLabel58
            // 
            this.ultraLabel58.AutoSize = true;
            this.ultraLabel58.Location = new System.Drawing.Point(8, 259);
            this.ultraLabel58.Name = "ultraLabel58";
            this.ultraLabel58.Size = new System.Drawing.Size(383, 16);
            this.ultraLabel58.TabIndex = 64;
            this.ultraLabel58.Text = "For which area do you seek our Distributorship (Area of Operation)*?";
            // 
            // ultraTabPageControl3
            // 
            this.ultraTabPageControl3.Controls.Add(this.uOptHasCCODBankFacility);
            this.ultraTabPageControl3.Controls.Add(this.uOptPaidThrough);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel93);
            this.ultraTabPageControl3.Controls.Add(this.uTxtChequeNo);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel94);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel92);
            this.ultraTabPageControl3.Controls.Add(this.uTxtSecurityDeposite);
            this.ultraTabPageControl3.Controls.Add(this.uTxtCCODLimitInLakhs);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel91);
            this.ultraTabPageControl3.Controls.Add(this.uTxtCCODBranchNameWithAddress);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel90);
            this.ultraTabPageControl3.Controls.Add(this.uTxtCCODBankName);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel89);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel88);
            this.ultraTabPageControl3.Controls.Add(this.ultraGroupBox17);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(499, 459);
            // 
            // uOptHasCCODBankFacility
            // 
            this.uOptHasCCODBankFacility.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem42.DataValue = "Yes";
            valueListItem42.DisplayText = "Yes";
            valueListItem43.DataValue = "No";
            valueListItem43.DisplayText = "No";
            this.uOptHasCCODBankFacility.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem42,
            valueListItem43});
            this.uOptHasCCODBankFacility.ItemSpacingHorizontal = 10;
            this.uOptHasCCODBankFacility.Location = new System.Drawing.Point(331, 215);
            this.uOptHasCCODBankFacility.Name = "uOptHasCCODBankFacility";
            this.uOptHasCCODBankFacility.Size = new System.Drawing.Size(101, 17);
            this.uOptHasCCODBankFacility.TabIndex = 1;
            // 
            // uOptPaidThrough
            // 
            this.uOptPaidThrough.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem44.DataValue = "Cheque";
            valueListItem44.DisplayText = "Cheque";
            valueListItem23.DataValue = "RTGS";
            valueListItem23.DisplayText = "RTGS";
            this.uOptPaidThrough.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem44,
            valueListItem23});
            this.uOptPaidThrough.ItemSpacingHorizontal = 10;
            this.uOptPaidThrough.Location = new System.Drawing.Point(112, 397);
            this.uOptPaidThrough.Name = "uOptPaidThrough";
            this.uOptPaidThrough.Size = new System.Drawing.Size(126, 17);
            this.uOptPaidThrough.TabIndex = 6;
            // 
            // ultraLabel93
            // 
            appearance142.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel93.Appearance = appearance142;
            this.ultraLabel93.AutoSize = true;
            this.ultraLabel93.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel93.Location = new System.Drawing.Point(33, 397);
            this.ultraLabel93.Name = "ultraLabel93";
            this.ultraLabel93.Size = new System.Drawing.Size(74, 16);
            this.ultraLabel93.TabIndex = 166;
            this.ultraLabel93.Text = "paid through";
            // 
            // uTxtChequeNo
            // 
            this.uTxtChequeNo.Location = new System.Drawing.Point(315, 393);
            this.uTxtChequeNo.MaxLength = 6;
            this.uTxtChequeNo.Name = "uTxtChequeNo";
            this.uTxtChequeNo.Size = new System.Drawing.Size(103, 23);
            this.uTxtChequeNo.TabIndex = 7;
            // 
            // ultraLabel94
            // 
            appearance143.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel94.Appearance = appearance143;
            this.ultraLabel94.AutoSize = true;
            this.ultraLabel94.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel94.Location = new System.Drawing.Point(245, 397);
            this.ultraLabel94.Name = "ultraLabel94";
            this.ultraLabel94.Size = new System.Drawing.Size(64, 16);
            this.ultraLabel94.TabIndex = 163;
            this.ultraLabel94.Text = "Cheque No";
            // 
            // ultraLabel92
            // 
            appearance144.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel92.Appearance = appearance144;
            this.ultraLabel92.AutoSize = true;
            this.ultraLabel92.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel92.Location = new System.Drawing.Point(14, 370);
            this.ultraLabel92.Name = "ultraLabel92";
            this.ultraLabel92.Size = new System.Drawing.Size(135, 16);
            this.ultraLabel92.TabIndex = 167;
            this.ultraLabel92.Text = "Security Deposit* of Rs.";
            // 
            // uTxtSecurityDeposite
            // 
            this.uTxtSecurityDeposite.Location = new System.Drawing.Point(162, 366);
            this.uTxtSecurityDeposite.Name = "uTxtSecurityDeposite";
            this.uTxtSecurityDeposite.Size = new System.Drawing.Size(112, 23);
            this.uTxtSecurityDeposite.TabIndex = 5;
            // 
            // uTxtCCODLimitInLakhs
            // 
            this.uTxtCCODLimitInLakhs.Location = new System.Drawing.Point(234, 332);
            this.uTxtCCODLimitInLakhs.Name = "uTxtCCODLimitInLakhs";
            this.uTxtCCODLimitInLakhs.Size = new System.Drawing.Size(130, 23);
            this.uTxtCCODLimitInLakhs.TabIndex = 4;
            // 
            // ultraLabel91
            // 
            appearance145.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel91.Appearance = appearance145;
            this.ultraLabel91.AutoSize = true;
            this.ultraLabel91.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel91.Location = new System.Drawing.Point(39, 336);
            this.ultraLabel91.Name = "ultraLabel91";
            this.ultraLabel91.Size = new System.Drawing.Size(189, 16);
            this.ultraLabel91.TabIndex = 165;
            this.ultraLabel91.Text = "CC/OD Limit (Approx. in Rs lakhs)";
            // 
            // uTxtCCODBranchNameWithAddress
            // 
            this.uTxtCCODBranchNameWithAddress.Location = new System.Drawing.Point(80, 287);
            this.uTxtCCODBranchNameWithAddress.Multiline = true;
            this.uTxtCCODBranchNameWithAddress.Name = "uTxtCCODBranchNameWithAddress";
            this.uTxtCCODBranchNameWithAddress.Size = new System.Drawing.Size(377, 38);
            this.uTxtCCODBranchNameWithAddress.TabIndex = 3;
            // 
            // ultraLabel90
            // 
            appearance146.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel90.Appearance = appearance146;
            this.ultraLabel90.AutoSize = true;
            this.ultraLabel90.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel90.Location = new System.Drawing.Point(39, 268);
            this.ultraLabel90.Name = "ultraLabel90";
            this.ultraLabel90.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel90.TabIndex = 164;
            this.ultraLabel90.Text = "Name && Address of Branch";
            // 
            // uTxtCCODBankName
            // 
            this.uTxtCCODBankName.Location = new System.Drawing.Point(187, 239);
            this.uTxtCCODBankName.Name = "uTxtCCODBankName";
            this.uTxtCCODBankName.Size = new System.Drawing.Size(270, 23);
            this.uTxtCCODBankName.TabIndex = 2;
            // 
            // ultraLabel89
            // 
            appearance136.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel89.Appearance = appearance136;
            this.ultraLabel89.AutoSize = true;
            this.ultraLabel89.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel89.Location = new System.Drawing.Point(39, 242);
            this.ultraLabel89.Name = "ultraLabel89";
            this.ultraLabel89.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel89.TabIndex = 162;
            this.ultraLabel89.Text = "If Yes, Name of the Bank";
            // 
            // ultraLabel88
            // 
            appearance137.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel88.Appearance = appearance137;
            this.ultraLabel88.AutoSize = true;
            this.ultraLabel88.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel88.Location = new System.Drawing.Point(14, 216);
            this.ultraLabel88.Name = "ultraLabel88";
            this.ultraLabel88.Size = new System.Drawing.Size(311, 16);
            this.ultraLabel88.TabIndex = 161;
            this.ultraLabel88.Text = "Does the applicant have CC/OD facility from any bank*? ";
            // 
            // ultraGroupBox17
            // 
            this.ultraGroupBox17.Controls.Add(this.uOptPrimaryAccountType);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel87);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryAccountNo);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel86);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryIFSCode);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel85);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryBankName);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel84);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryBranchNameWithAddress);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel83);
            this.ultraGroupBox17.Location = new System.Drawing.Point(8, 18);
            this.ultraGroupBox17.Name = "ultraGroupBox17";
            this.ultraGroupBox17.Size = new System.Drawing.Size(469, 192);
            this.ultraGroupBox17.TabIndex = 0;
            this.ultraGroupBox17.Text = "Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem45.DataValue = "Savings";
            valueListItem45.DisplayText = "Savings";
            valueListItem46.DataValue = "Current";
            valueListItem46.DisplayText = "Current";
            valueListItem28.DataValue = "OD";
            valueListItem28.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem45,
            valueListItem46,
            valueListItem28});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(121, 168);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance147.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance147;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel87.Location = new System.Drawing.Point(12, 168);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(128, 109);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 2;
            // 
            // ultraLabel86
            // 
            appearance148.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance148;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel86.Location = new System.Drawing.Point(13, 113);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(128, 138);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 3;
            // 
            // ultraLabel85
            // 
            appearance139.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance139;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel85.Location = new System.Drawing.Point(13, 141);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(128, 18);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(327, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance151.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance151;
            this.ultraLabel84.AutoSize = true;
            this.ultraLabel84.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel84.Location = new System.Drawing.Point(12, 21);
            this.ultraLabel84.Name = "ultraLabel84";
            this.ultraLabel84.Size = new System.Drawing.Size(103, 16);
            this.ultraLabel84.TabIndex = 70;
            this.ultraLabel84.Text = "Name of the Bank";
            // 
            // uTxtPrimaryBranchNameWithAddress
            // 
            this.uTxtPrimaryBranchNameWithAddress.Location = new System.Drawing.Point(53, 66);
            this.uTxtPrimaryBranchNameWithAddress.Multiline = true;
            this.uTxtPrimaryBranchNameWithAddress.Name = "uTxtPrimaryBranchNameWithAddress";
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(402, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance157.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance157;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel83.Location = new System.Drawing.Point(12, 47);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // ultraTabPageControl6
            // 
            this.ultraTabPageControl6.Controls.Add(this.uGrpBoxELVOVEL);
            this.ultraTabPageControl6.Controls.Add(this.uGrpBoxSELRADEX);
            this.ultraTabPageControl6.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl6.Name = "ultraTabPageControl6";
            this.ultraTabPageControl6.Size = new System.Drawing.Size(499, 459);
            // 
            // uGrpBoxELVOVEL
            // 
            this.uGrpBoxELVOVEL.Controls.Add(this.uTxtELVOVELBlankChequeFile);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankCheque3Leaf);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel161);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel163);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel172);
            this.uGrpBoxELVOVEL.Location = new System.Drawing.Point(6, 22);
            this.uGrpBoxELVOVEL.Name = "uGrpBoxELVOVEL";
            this.uGrpBoxELVOVEL.Size = new System.Drawing.Size(483, 95);
            this.uGrpBoxELVOVEL.TabIndex = 1;
            this.uGrpBoxELVOVEL.Text = "SELRADEX Crop Science Pvt. Ltd.";
            // 
            // uTxtELVOVELBlankChequeFile
            // 
            appearance149.Image = global::CMS.Properties.Resources.open_folder;
            editorButton1.Appearance = appearance149;
            editorButton1.Key = "Browse";
            appearance150.Image = global::CMS.Properties.Resources.Reject;
            editorButton2.Appearance = appearance150;
            editorButton2.Key = "Remove";
            this.uTxtELVOVELBlankChequeFile.ButtonsRight.Add(editorButton1);
            this.uTxtELVOVELBlankChequeFile.ButtonsRight.Add(editorButton2);
            this.uTxtELVOVELBlankChequeFile.Location = new System.Drawing.Point(72, 41);
            this.uTxtELVOVELBlankChequeFile.Name = "uTxtELVOVELBlankChequeFile";
            this.uTxtELVOVELBlankChequeFile.ReadOnly = true;
            this.uTxtELVOVELBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtELVOVELBlankChequeFile.TabIndex = 0;
            this.uTxtELVOVELBlankChequeFile.Tag = "ELVOVEL_BLANK_CHEQUE";
            this.uTxtELVOVELBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptELVOVELBlankCheque3Leaf
            // 
            this.uOptELVOVELBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem47.DataValue = "Yes";
            valueListItem47.DisplayText = "Yes";
            valueListItem48.DataValue = "No";
            valueListItem48.DisplayText = "No";
            this.uOptELVOVELBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem47,
            valueListItem48});
            this.uOptELVOVELBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankCheque3Leaf.Location = new System.Drawing.Point(369, 67);
            this.uOptELVOVELBlankCheque3Leaf.Name = "uOptELVOVELBlankCheque3Leaf";
            this.uOptELVOVELBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankCheque3Leaf.TabIndex = 1;
            // 
            // ultraLabel161
            // 
            this.ultraLabel161.AutoSize = true;
            this.ultraLabel161.Location = new System.Drawing.Point(23, 45);
            this.ultraLabel161.Name = "ultraLabel161";
            this.ultraLabel161.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel161.TabIndex = 146;
            this.ultraLabel161.Text = "Upload";
            // 
            // ultraLabel163
            // 
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Location = new System.Drawing.Point(23, 69);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel163.TabIndex = 147;
            this.ultraLabel163.Text = "3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.AutoSize = true;
            this.ultraLabel172.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel172.TabIndex = 148;
            this.ultraLabel172.Text = "Blank Cheques";
            // 
            // uGrpBoxSELRADEX
            // 
            this.uGrpBoxSELRADEX.Controls.Add(this.uTxtSELRADEXBlankChequeFile);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankCheque3Leaf);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel143);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel140);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel139);
            this.uGrpBoxSELRADEX.Location = new System.Drawing.Point(6, 22);
            this.uGrpBoxSELRADEX.Name = "uGrpBoxSELRADEX";
            this.uGrpBoxSELRADEX.Size = new System.Drawing.Size(483, 95);
            this.uGrpBoxSELRADEX.TabIndex = 0;
            this.uGrpBoxSELRADEX.Text = "Northbridge Trading Company";
            // 
            // uTxtSELRADEXBlankChequeFile
            // 
            appearance152.Image = global::CMS.Properties.Resources.open_folder;
            editorButton3.Appearance = appearance152;
            editorButton3.Key = "Browse";
            appearance153.Image = global::CMS.Properties.Resources.Reject;
            editorButton4.Appearance = appearance153;
            editorButton4.Key = "Remove";
            this.uTxtSELRADEXBlankChequeFile.ButtonsRight.Add(editorButton3);
            this.uTxtSELRADEXBlankChequeFile.ButtonsRight.Add(editorButton4);
            this.uTxtSELRADEXBlankChequeFile.Location = new System.Drawing.Point(72, 41);
            this.uTxtSELRADEXBlankChequeFile.Name = "uTxtSELRADEXBlankChequeFile";
            this.uTxtSELRADEXBlankChequeFile.ReadOnly = true;
            this.uTxtSELRADEXBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtSELRADEXBlankChequeFile.TabIndex = 0;
            this.uTxtSELRADEXBlankChequeFile.Tag = "SELRADEX_BLANK_CHEQUE";
            this.uTxtSELRADEXBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptSELRADEXBlankCheque3Leaf
            // 
            this.uOptSELRADEXBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem49.DataValue = "Yes";
            valueListItem49.DisplayText = "Yes";
            valueListItem50.DataValue = "No";
            valueListItem50.DisplayText = "No";
            this.uOptSELRADEXBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem49,
            valueListItem50});
            this.uOptSELRADEXBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankCheque3Leaf.Location = new System.Drawing.Point(372, 68);
            this.uOptSELRADEXBlankCheque3Leaf.Name = "uOptSELRADEXBlankCheque3Leaf";
            this.uOptSELRADEXBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankCheque3Leaf.TabIndex = 1;
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(23, 45);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 114;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(23, 69);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 115;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 116;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSave);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 486);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(499, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnSave
            // 
            appearance154.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSave.Appearance = appearance154;
            this.uBtnSave.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSave.Location = new System.Drawing.Point(349, 0);
            this.uBtnSave.Name = "uBtnSave";
            this.uBtnSave.Size = new System.Drawing.Size(75, 30);
            this.uBtnSave.TabIndex = 6;
            this.uBtnSave.Text = "Save";
            this.uBtnSave.Click += new System.EventHandler(this.uBtnSave_Click);
            // 
            // uBtnLast
            // 
            appearance155.Image = global::CMS.Properties.Resources.last;
            appearance155.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance155;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(75, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnNext
            // 
            appearance156.Image = global::CMS.Properties.Resources.next;
            appearance156.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance156;
            this.uBtnNext.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnNext.Location = new System.Drawing.Point(155, 0);
            this.uBtnNext.Name = "uBtnNext";
            this.uBtnNext.Size = new System.Drawing.Size(75, 30);
            this.uBtnNext.TabIndex = 2;
            this.uBtnNext.Text = "Next";
            this.uBtnNext.Click += new System.EventHandler(this.uBtnNext_Click);
            // 
            // uBtnPrevious
            // 
            appearance141.Image = global::CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance141;
            this.uBtnPrevious.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPrevious.Location = new System.Drawing.Point(75, 0);
            this.uBtnPrevious.Name = "uBtnPrevious";
            this.uBtnPrevious.Size = new System.Drawing.Size(80, 30);
            this.uBtnPrevious.TabIndex = 1;
            this.uBtnPrevious.Text = "Previous";
            this.uBtnPrevious.Click += new System.EventHandler(this.uBtnPrevious_Click);
            // 
            // uBtnFirst
            // 
            appearance140.Image = global::CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance140;
            this.uBtnFirst.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnFirst.Location = new System.Drawing.Point(0, 0);
            this.uBtnFirst.Name = "uBtnFirst";
            this.uBtnFirst.Size = new System.Drawing.Size(75, 30);
            this.uBtnFirst.TabIndex = 0;
            this.uBtnFirst.Text = "First";
            this.uBtnFirst.Click += new System.EventHandler(this.uBtnFirst_Click);
            // 
            // uBtnClose
            // 
            appearance138.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance138;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(424, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 5;
            this.uBtnClose.Text = "Close";
            // 
            // panelBody
            // 
            // 
            // panelBody.ClientArea
            // 
            this.panelBody.ClientArea.Controls.Add(this.uTabControlDistributorship);
            this.panelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panelBody.Location = new System.Drawing.Point(4, 27);
            this.panelBody.Name = "panelBody";
            this.panelBody.Size = new System.Drawing.Size(499, 459);
            this.panelBody.TabIndex = 17;
            // 
            // uTabControlDistributorship
            // 
            this.uTabControlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl5);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl6);
            this.uTabControlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabControlDistributorship.Location = new System.Drawing.Point(0, 0);
            this.uTabControlDistributorship.Name = "uTabControlDistributorship";
            this.uTabControlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabControlDistributorship.Size = new System.Drawing.Size(499, 459);
            this.uTabControlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2007;
            this.uTabControlDistributorship.TabIndex = 0;
            utObjOne.TabPage = this.ultraTabPageControl1;
            utObjOne.Text = "Part-A1";
            utObjTwo.TabPage = this.ultraTabPageControl2;
            utObjTwo.Text = "Part-A2";
            utObjThree.TabPage = this.ultraTabPageControl5;
            utObjThree.Text = "Part-A3";
            utObjFour.TabPage = this.ultraTabPageControl4;
            utObjFour.Text = "Part-D1";
            utObjFive.TabPage = this.ultraTabPageControl3;
            utObjFive.Text = "tab1";
            utObjSix.TabPage = this.ultraTabPageControl6;
            utObjSix.Text = "tab2";

            this.uTabControlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            utObjOne,
            utObjTwo,
            utObjThree,
            utObjFour,
            utObjFive,
            utObjSix});

            this.uTabControlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabControlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(499, 459);
            // 
            // BrandApprovedDistributorshipEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(507, 520);
            this.Controls.Add(this.panelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "BrandApprovedDistributorshipEditorForm";
            this.Text = "Modify Approved Distributor (Brand)";
            this.Load += new System.EventHandler(this.BrandApprovedDistributorshipEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.panelBody, 0);
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbCompany)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).EndInit();
            this.ultraTabPageControl5.ResumeLayout(false);
            this.ultraTabPageControl5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox6)).EndInit();
            this.ultraGroupBox6.ResumeLayout(false);
            this.ultraGroupBox6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientLicenseNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalApplied)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseNo)).EndInit();
            this.ultraTabPageControl4.ResumeLayout(false);
            this.ultraTabPageControl4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).EndInit();
            this.ultraGroupBox20.ResumeLayout(false);
            this.ultraGroupBox20.PerformLayout();
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).EndInit();
            this.ultraTabPageControl3.ResumeLayout(false);
            this.ultraTabPageControl3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox17)).EndInit();
            this.ultraGroupBox17.ResumeLayout(false);
            this.ultraGroupBox17.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            this.ultraTabPageControl6.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxELVOVEL)).EndInit();
            this.uGrpBoxELVOVEL.ResumeLayout(false);
            this.uGrpBoxELVOVEL.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxSELRADEX)).EndInit();
            this.uGrpBoxSELRADEX.ResumeLayout(false);
            this.uGrpBoxSELRADEX.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSELRADEXBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankCheque3Leaf)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.panelBody.ClientArea.ResumeLayout(false);
            this.panelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).EndInit();
            this.uTabControlDistributorship.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

    }
}
