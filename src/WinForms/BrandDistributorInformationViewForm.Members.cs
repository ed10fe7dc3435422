/*
 * Read-only distributorship view that keeps lists of attached files and of experience, crop and
 * sales-plan rows, each created empty. Four buttons step through the tabs of
 * uTabCtrlDistributorship. The Click handlers only change SelectedTab, while
 * uTabCtrlDistributorship_SelectedTabChanged decides which buttons are enabled. An image label
 * carries a file key in its Tag. That key is looked up in lCMSFile and opened in a web viewer.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// While this list is empty, every image click ends in the "No Image available" message.
        /// </summary>
        List<CMSFile> lCMSFile = new List<CMSFile>();
        List<DistributorshipPesticidesExp> lDistributorshipPesticidesExp = new List<DistributorshipPesticidesExp>();
        List<DistributorshipMicronutrientsExp> lDistributorshipMicronutrientsExp = new List<DistributorshipMicronutrientsExp>();
        List<DistributorshipMarketExp> lDistributorshipMarketExp = new List<DistributorshipMarketExp>();
        List<DistributorshipCropsCultivated> lDistributorshipCropsCultivated = new List<DistributorshipCropsCultivated>();
        /// <summary>
        /// Herbicides, fungicides, pesticides and micronutrients sold share
        /// DistributorshipCropsSold but are kept in separate lists.
        /// </summary>
        List<DistributorshipCropsSold> lDistributorshipHerbicidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipFungicidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipPesticidesSold = new List<DistributorshipCropsSold>();
        List<DistributorshipCropsSold> lDistributorshipMicronutrientsSold = new List<DistributorshipCropsSold>();
        List<DistributorshipSalesPlan> lDistributorshipSalesPlan = new List<DistributorshipSalesPlan>();

        public BrandDistributorInformationViewForm()
        {
            this.InitializeComponent();
        }

        private void uTabCtrlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
        {
            // All four buttons are enabled first and then switched off at each end. With a single
            // tab, index 0 is also Count - 1, so all four end up disabled.
            uBtnFirst.Enabled = true;
            uBtnPrevious.Enabled = true;
            uBtnNext.Enabled = true;
            uBtnLast.Enabled = true;

            if (uTabCtrlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = false;
                uBtnPrevious.Enabled = false;
            }

            // Example with 5 tabs: index 4 equals Count - 1, so Next and Last are disabled while
            // First and Previous stay on.
            if (uTabCtrlDistributorship.SelectedTab.Index == uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uBtnNext.Enabled = false;
                uBtnLast.Enabled = false;
            }
        }

        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[0];
        }

        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            // The guard keeps Tabs[-1] from being read if this runs while the first tab is
            // selected.
            if (uTabCtrlDistributorship.SelectedTab.Index > 0)
            {
                uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 1];
            }
        }

        private void uBtnNext_Click(object sender, EventArgs e)
        {
            // The guard keeps the index from passing Count - 1 when the last tab is selected.
            if (uTabCtrlDistributorship.SelectedTab.Index < uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 1];
            }
        }

        private void uBtnLast_Click(object sender, EventArgs e)
        {
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.Tabs.Count - 1];
        }

        private void ulblViewImage_Click(object sender, EventArgs e)
        {
            try
            {
                // The clicked label's Tag holds the key of its file in lCMSFile.
                var Key = Convert.ToString(((Infragistics.Win.Misc.UltraLabel)sender).Tag);
                var lFile = lCMSFile.FirstOrDefault(r => r.Key == Key);
                // This is the base location from configuration. The viewer URL is this value
                // followed directly by RemoteFileName, with no separator added.
                string lRemote = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");

                if (lFile != null && !string.IsNullOrEmpty(lFile.RemoteFileName))
                {
                    string lURL = lRemote + lFile.RemoteFileName;
                    WebViewerForm lWebViewerForm = new WebViewerForm();
                    lWebViewerForm.Text = this.Text;
                    lWebViewerForm.Url = lURL;
                    // Show with an owner opens the viewer modelessly, so this form stays usable
                    // while the image is open.
                    lWebViewerForm.Show(this);
                }
                else
                {
                    ShowInformation("No Image available");
                }
            }
            catch (Exception)
            {
                // Any exception in the lookup, the configuration read or the viewer setup ends in
                // this one message.
                ShowError("Invalid File Format");
            }
        }

        /// <summary>
        /// Disposes the designer component container when present, then lets BaseForm dispose the
        /// form.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
