/*
 * Holds the editor form's shared state and its constructor: a UTF-8 encoding, the designer
 * container, and one list per kind of attached record. The record lists cover files, experience
 * entries, crops cultivated, four sold categories and the sales plan. All are created empty, so
 * reads and adds never meet null. The constructor runs InitializeComponent first and then attaches
 * Accept_Only_Numeric to the KeyPress event of seventeen text boxes.
 */
using System.Collections.Generic;
using System.Text;
using System.Windows.Forms;
using SELRADEX.ServerData;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Being readonly, this single UTF-8 instance serves for the whole lifetime of the form.
        /// </summary>
        private readonly Encoding encoding = Encoding.UTF8;
        private System.ComponentModel.IContainer components = null;
        List<CMSFile> lCMSFile = new List<CMSFile>();
        List<DistributorshipPesticidesExp> lDistributorshipPesticidesExp = new List<DistributorshipPesticidesExp>();
        List<DistributorshipMicronutrientsExp> lDistributorshipMicronutrientsExp = new List<DistributorshipMicronutrientsExp>();
        List<DistributorshipMarketExp> lDistributorshipMarketExp = new List<DistributorshipMarketExp>();
        List<DistributorshipCropsCultivated> lDistributorshipCropsCultivated = new List<DistributorshipCropsCultivated>();
        /// <summary>
        /// The four sold categories share one row type, so a row's category is known only from the
        /// list that holds it.
        /// </summary>
        List<DistributorshipCropsSold> lDistributorshipHerbicidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipFungicidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipPesticidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipMicronutrientsSold = new List<DistributorshipCropsSold>();
        List<DistributorshipSalesPlan> lDistributorshipSalesPlan = new List<DistributorshipSalesPlan>();

        public BrandDistributorshipEditorForm()
        {
            // This call must come before the subscriptions below. The text boxes are created
            // inside InitializeComponent, and subscribing earlier would dereference null fields.
            this.InitializeComponent();

            // Each field needs its own subscription line, so a new numeric field must be added
            // here. Text that is pasted rather than typed does not raise KeyPress and is not
            // filtered.
            this.uTxtPostalAddressPIN.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtOfficeNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtResidenceNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtMobileNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtWhatsAppNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtYearOfEstablishment.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtPrimaryAccountNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            // The limit, deposit and amount boxes get the same filter as the phone and PIN boxes.
            // Whether decimals can be typed depends entirely on what Accept_Only_Numeric lets
            // through.
            this.uTxtCCODLimitInLakhs.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSecurityDeposite.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtChequeNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtNoOf2Wheelers.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtNoOf4Wheelers.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSecurityDepositeAmount.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtProposedBusinessVolume.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtRequiredCreditLimit.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtQuantityYear1.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtQuantityYear2.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
        }
    }
}
