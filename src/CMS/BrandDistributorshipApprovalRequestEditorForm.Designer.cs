using Infragistics.Win;
using Infragistics.Win.AppStyling;

namespace CMS
{
	partial class BrandDistributorshipApprovalRequestEditorForm
	{
		/// <summary>
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		public BrandDistributorshipApprovalRequestEditorForm()
		{
			System.IO.Stream stream = SELRADEX.Utils.StyleLibrary.CMSIsl;
			Infragistics.Win.AppStyling.StyleManager.Load(stream);
			System.Windows.Forms.Application.EnableVisualStyles();

			InitializeComponent();
			
			((System.Windows.Forms.Control)this.uTxtApprovedCreditLimit).KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.Accept_Only_Numeric);
		}
	}
}
