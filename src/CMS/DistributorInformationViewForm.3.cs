/*
 * Sets up the distributor information form's in-memory state and input wiring. It keeps typed
 * lists of experience, crop-cultivation, competing-company and sales-plan records, all created
 * empty when the form is created. The constructor builds the controls, hooks one shared KeyPress
 * handler onto every numeric-entry text box, and sets the four crop-type selectors to their first
 * entry.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using Newtonsoft.Json;
using SS.ServerData;
using SS.Utils;
using System.Collections.Generic;
using System.Runtime.InteropServices.ComTypes;
using System.Text;
using System.Windows.Forms;
using Infragistics.Win.UltraWinEditors;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Readonly, so this UTF-8 encoding reference can only be assigned here or in a constructor
        /// and stays fixed for the life of the form.
        /// </summary>
        private readonly Encoding encoding = Encoding.UTF8;
        /// <summary>
        /// Component container for the form; it starts null and stays null unless something assigns
        /// it.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// Each record list starts empty rather than null, so members can add to it or enumerate it
        /// straight away without a null check; every list lives as long as the form instance.
        /// </summary>
        List<CMSFile> lCMSFile = new List<CMSFile>();
        /// <summary>
        /// Field-crop, vegetable and market experience are each held in a list of their own record
        /// type, so they can be filled and read independently.
        /// </summary>
        List<DistributorshipFieldcropsExp> lDistributorshipFieldcropsExp = new List<DistributorshipFieldcropsExp>();
        List<DistributorshipVegetableExp> lDistributorshipVegetableExp = new List<DistributorshipVegetableExp>();
        List<DistributorshipMarketExp> lDistributorshipMarketExp = new List<DistributorshipMarketExp>();
        /// <summary>
        /// Paddy, wheat, mustard and maize cultivation records share one element type but sit in
        /// four separate lists, one per crop, which keeps each crop's entries apart without a crop
        /// field to filter on.
        /// </summary>
        List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivatedPaddy = new List<DistributorshipFieldcropsCultivated>();
        List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivatedWheat = new List<DistributorshipFieldcropsCultivated>();
        List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivatedMustard = new List<DistributorshipFieldcropsCultivated>();
        List<DistributorshipFieldcropsCultivated> lDistributorshipFieldcropsCultivatedMaize = new List<DistributorshipFieldcropsCultivated>();
        /// <summary>
        /// Vegetable cultivation, companies in the area and the sales plan each get their own list
        /// alongside the per-crop lists.
        /// </summary>
        List<DistributorshipVegetablecropsCultivated> lDistributorshipVegetablecropsCultivated = new List<DistributorshipVegetablecropsCultivated>();
        List<DistributorshipCompaniesInArea> lDistributorshipCompaniesInArea = new List<DistributorshipCompaniesInArea>();
        List<DistributorshipSalesPlan> lDistributorshipSalesPlan = new List<DistributorshipSalesPlan>();

        public DistributorInformationViewForm()
        {
            // Must run before the wiring below, because it creates the text boxes and combo
            // editors; subscribing to a control field that has not been created yet would throw a
            // NullReferenceException.
            this.InitializeComponent();

            // All these numeric-entry boxes, covering contact numbers, years, account and cheque
            // numbers, limits, deposits, vehicle counts, turnovers, volumes, team size and yearly
            // quantities, share the single Accept_Only_Numeric handler, so editing that handler
            // changes the input rule for every one of them at once.
            this.uTxtPostalAddressPIN.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtOfficeNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtResidenceNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtMobileNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtWhatsAppNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtYearOfEstablishment.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSeedsDealingYears.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtPrimaryAccountNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtCCODLimitInLakhs.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSecurityDeposite.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtChequeNo.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtNoOf2Wheelers.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtNoOf4Wheelers.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSecurityDepositeAmount.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtProposedBusinessVolume.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtRequiredCreditLimit.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtVintageOfRelationshipFieldcropsExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxTurnoverFieldcropsExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtVintageOfRelationshipVegetableExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxTurnoverVegetableExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxTurnoverMarketExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtRetailersNoMarketExp.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxVolumePaddy.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxVolumeWheat.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxVolumeMustard.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxVolumeMaize.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxVolumeVegetablecrops.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtApproxTurnoverCompaniesInArea.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtSalesTeamSizeCompaniesInArea.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtQuantityYear1.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtQuantityYear2.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            // The chained assignment stores right to left: maize's index is set to 0 first, and
            // the same value 0 is then assigned to mustard, wheat and paddy, so all four crop-type
            // selectors open on their first entry.
            this.uCmbTypePaddy.SelectedIndex = this.uCmbTypeWheat.SelectedIndex = this.uCmbTypeMustard.SelectedIndex = this.uCmbTypeMaize.SelectedIndex = 0;
            this.uTxtQuantityYear1.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
            this.uTxtQuantityYear2.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
        }
}
}
