namespace CMS
{
    partial class MDIForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            Infragistics.Win.UltraWinToolbars.RibbonTab ribbonTab1 = new Infragistics.Win.UltraWinToolbars.RibbonTab("Distributorship");
            Infragistics.Win.UltraWinToolbars.RibbonGroup ribbonGroup1 = new Infragistics.Win.UltraWinToolbars.RibbonGroup("Distributorship");
            Infragistics.Win.UltraWinToolbars.PopupMenuTool popupMenuTool1 = new Infragistics.Win.UltraWinToolbars.PopupMenuTool("Manage Distributor");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool1 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Approve Distributor Request");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool2 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Customer");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool3 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Approved Customers");
            Infragistics.Win.UltraWinToolbars.RibbonGroup ribbonGroup2 = new Infragistics.Win.UltraWinToolbars.RibbonGroup("Distributorship Reports");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool4 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Details");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool5 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Supporting");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool6 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Profile Query");
            Infragistics.Win.UltraWinToolbars.RibbonTab ribbonTab2 = new Infragistics.Win.UltraWinToolbars.RibbonTab("CreditLimit");
            Infragistics.Win.UltraWinToolbars.RibbonGroup ribbonGroup3 = new Infragistics.Win.UltraWinToolbars.RibbonGroup("CreditLimit");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool7 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Request");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool8 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Approval");
            Infragistics.Win.UltraWinToolbars.RibbonGroup ribbonGroup4 = new Infragistics.Win.UltraWinToolbars.RibbonGroup("Creditlimit Reports");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool9 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Reconcile");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool10 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Creditlimit History");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool11 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Creditlimit As On Date");
            Infragistics.Win.UltraWinToolbars.TextBoxTool textBoxTool1 = new Infragistics.Win.UltraWinToolbars.TextBoxTool("lblLoggedInUser");
            Infragistics.Win.UltraWinToolbars.ComboBoxTool comboBoxTool1 = new Infragistics.Win.UltraWinToolbars.ComboBoxTool("CmbInventory");
            Infragistics.Win.UltraWinToolbars.TextBoxTool textBoxTool2 = new Infragistics.Win.UltraWinToolbars.TextBoxTool("lblLoggedInUser");
            Infragistics.Win.UltraWinToolbars.ComboBoxTool comboBoxTool2 = new Infragistics.Win.UltraWinToolbars.ComboBoxTool("CmbInventory");
            Infragistics.Win.ValueList valueList1 = new Infragistics.Win.ValueList(0);
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool12 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Distributor");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool13 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Details");
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool14 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Profile Query");
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool15 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Customer Supporting");
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool16 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Approve Distributor Request");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool17 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Approved Customers");
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool18 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Request");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool19 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Approval");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool20 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Credit Limit Reconcile");
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool21 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Customer");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool22 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Creditlimit History");
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool23 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Creditlimit As On Date");
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinToolbars.PopupMenuTool popupMenuTool2 = new Infragistics.Win.UltraWinToolbars.PopupMenuTool("Manage Distributor");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool24 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Distributor");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool25 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Non-Brand Distributor");
            Infragistics.Win.UltraWinToolbars.ButtonTool buttonTool26 = new Infragistics.Win.UltraWinToolbars.ButtonTool("Add Non-Brand Distributor");
            this._MDIForm_Toolbars_Dock_Area_Left = new Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea();
            this.mainToolBarManager = new Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(this.components);
            this._MDIForm_Toolbars_Dock_Area_Right = new Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea();
            this._MDIForm_Toolbars_Dock_Area_Top = new Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea();
            this._MDIForm_Toolbars_Dock_Area_Bottom = new Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea();
            ((System.ComponentModel.ISupportInitialize)(this.mainToolBarManager)).BeginInit();
            this.SuspendLayout();
            // 
            // _MDIForm_Toolbars_Dock_Area_Left
            // 
            this._MDIForm_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._MDIForm_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._MDIForm_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left;
            this._MDIForm_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText;
            this._MDIForm_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 4;
            this._MDIForm_Toolbars_Dock_Area_Left.Location = new System.Drawing.Point(0, 160);
            this._MDIForm_Toolbars_Dock_Area_Left.Name = "_MDIForm_Toolbars_Dock_Area_Left";
            this._MDIForm_Toolbars_Dock_Area_Left.Size = new System.Drawing.Size(4, 285);
            this._MDIForm_Toolbars_Dock_Area_Left.ToolbarsManager = this.mainToolBarManager;
            // 
            // mainToolBarManager
            // 
            this.mainToolBarManager.DesignerFlags = 1;
            this.mainToolBarManager.DockWithinContainer = this;
            this.mainToolBarManager.DockWithinContainerBaseType = typeof(System.Windows.Forms.Form);
            this.mainToolBarManager.Office2007UICompatibility = false;
            this.mainToolBarManager.Ribbon.FileMenuButtonCaption = "";
            this.mainToolBarManager.Ribbon.FileMenuButtonCaptionVisible = false;
            this.mainToolBarManager.Ribbon.FileMenuStyle = Infragistics.Win.UltraWinToolbars.FileMenuStyle.Default;
            ribbonTab1.Caption = "Distributorship";
            ribbonGroup1.Caption = "Distributorship";
            buttonTool3.InstanceProps.IsFirstInGroup = true;
            buttonTool3.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large;
            ribbonGroup1.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            popupMenuTool1,
            buttonTool1,
            buttonTool2,
            buttonTool3});
            ribbonGroup2.Caption = "Reports";
            ribbonGroup2.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            buttonTool4,
            buttonTool5,
            buttonTool6});
            ribbonTab1.Groups.AddRange(new Infragistics.Win.UltraWinToolbars.RibbonGroup[] {
            ribbonGroup1,
            ribbonGroup2});
            ribbonTab2.Caption = "Credit Limit";
            ribbonGroup3.Caption = "CreditLimit";
            ribbonGroup3.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            buttonTool7,
            buttonTool8});
            ribbonGroup4.Caption = "Reports";
            buttonTool9.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal;
            ribbonGroup4.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            buttonTool9,
            buttonTool10,
            buttonTool11});
            ribbonTab2.Groups.AddRange(new Infragistics.Win.UltraWinToolbars.RibbonGroup[] {
            ribbonGroup3,
            ribbonGroup4});
            this.mainToolBarManager.Ribbon.NonInheritedRibbonTabs.AddRange(new Infragistics.Win.UltraWinToolbars.RibbonTab[] {
            ribbonTab1,
            ribbonTab2});
            comboBoxTool1.InstanceProps.IsFirstInGroup = true;
            this.mainToolBarManager.Ribbon.QuickAccessToolbar.NonInheritedTools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            textBoxTool1,
            comboBoxTool1});
            this.mainToolBarManager.Ribbon.Visible = true;
            comboBoxTool2.ValueList = valueList1;
            buttonTool12.SharedPropsInternal.Caption = "Add Brand Distributor";
            appearance1.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool13.SharedPropsInternal.AppearancesSmall.Appearance = appearance1;
            buttonTool13.SharedPropsInternal.Caption = "Customer Details";
            appearance2.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool14.SharedPropsInternal.AppearancesSmall.Appearance = appearance2;
            buttonTool14.SharedPropsInternal.Caption = "Customer Profile Query";
            appearance3.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool15.SharedPropsInternal.AppearancesSmall.Appearance = appearance3;
            buttonTool15.SharedPropsInternal.Caption = "Customer Supporting";
            buttonTool16.SharedPropsInternal.Caption = "Approve Distributor Request";
            appearance4.Image = global::CMS.Properties.Resources.Accept_Male_User;
            buttonTool17.SharedPropsInternal.AppearancesLarge.Appearance = appearance4;
            buttonTool17.SharedPropsInternal.Caption = "Approved Customers";
            buttonTool18.SharedPropsInternal.Caption = "Credit Limit Request";
            buttonTool19.SharedPropsInternal.Caption = "Credit Limit Approval";
            appearance5.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool20.SharedPropsInternal.AppearancesSmall.Appearance = appearance5;
            buttonTool20.SharedPropsInternal.Caption = "Credit Limit Reconcile";
            buttonTool21.SharedPropsInternal.Caption = "Add Customer";
            appearance6.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool22.SharedPropsInternal.AppearancesSmall.Appearance = appearance6;
            buttonTool22.SharedPropsInternal.Caption = "Creditlimit History";
            appearance7.Image = global::CMS.Properties.Resources.report_icon;
            buttonTool23.SharedPropsInternal.AppearancesSmall.Appearance = appearance7;
            buttonTool23.SharedPropsInternal.Caption = "Creditlimit As On Date";
            popupMenuTool2.SharedPropsInternal.Caption = "Manage Distributor";
            popupMenuTool2.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            buttonTool24,
            buttonTool25});
            buttonTool26.SharedPropsInternal.Caption = "Add Non-Brand Distributor";
            this.mainToolBarManager.Tools.AddRange(new Infragistics.Win.UltraWinToolbars.ToolBase[] {
            textBoxTool2,
            comboBoxTool2,
            buttonTool12,
            buttonTool13,
            buttonTool14,
            buttonTool15,
            buttonTool16,
            buttonTool17,
            buttonTool18,
            buttonTool19,
            buttonTool20,
            buttonTool21,
            buttonTool22,
            buttonTool23,
            popupMenuTool2,
            buttonTool26});
            this.mainToolBarManager.ToolClick += new Infragistics.Win.UltraWinToolbars.ToolClickEventHandler(this.mainToolBarsManager_ToolClick);
            // 
            // _MDIForm_Toolbars_Dock_Area_Right
            // 
            this._MDIForm_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._MDIForm_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._MDIForm_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right;
            this._MDIForm_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText;
            this._MDIForm_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 4;
            this._MDIForm_Toolbars_Dock_Area_Right.Location = new System.Drawing.Point(621, 160);
            this._MDIForm_Toolbars_Dock_Area_Right.Name = "_MDIForm_Toolbars_Dock_Area_Right";
            this._MDIForm_Toolbars_Dock_Area_Right.Size = new System.Drawing.Size(4, 285);
            this._MDIForm_Toolbars_Dock_Area_Right.ToolbarsManager = this.mainToolBarManager;
            // 
            // _MDIForm_Toolbars_Dock_Area_Top
            // 
            this._MDIForm_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._MDIForm_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._MDIForm_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top;
            this._MDIForm_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText;
            this._MDIForm_Toolbars_Dock_Area_Top.Location = new System.Drawing.Point(0, 0);
            this._MDIForm_Toolbars_Dock_Area_Top.Name = "_MDIForm_Toolbars_Dock_Area_Top";
            this._MDIForm_Toolbars_Dock_Area_Top.Size = new System.Drawing.Size(625, 160);
            this._MDIForm_Toolbars_Dock_Area_Top.ToolbarsManager = this.mainToolBarManager;
            // 
            // _MDIForm_Toolbars_Dock_Area_Bottom
            // 
            this._MDIForm_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._MDIForm_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._MDIForm_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom;
            this._MDIForm_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText;
            this._MDIForm_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 4;
            this._MDIForm_Toolbars_Dock_Area_Bottom.Location = new System.Drawing.Point(0, 445);
            this._MDIForm_Toolbars_Dock_Area_Bottom.Name = "_MDIForm_Toolbars_Dock_Area_Bottom";
            this._MDIForm_Toolbars_Dock_Area_Bottom.Size = new System.Drawing.Size(625, 4);
            this._MDIForm_Toolbars_Dock_Area_Bottom.ToolbarsManager = this.mainToolBarManager;
            // 
            // MDIForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(625, 449);
            this.Controls.Add(this._MDIForm_Toolbars_Dock_Area_Left);
            this.Controls.Add(this._MDIForm_Toolbars_Dock_Area_Right);
            this.Controls.Add(this._MDIForm_Toolbars_Dock_Area_Bottom);
            this.Controls.Add(this._MDIForm_Toolbars_Dock_Area_Top);
            this.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.IsMdiContainer = true;
            this.Name = "MDIForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "CMS";
            this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)(this.mainToolBarManager)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea _MDIForm_Toolbars_Dock_Area_Left;
        private Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea _MDIForm_Toolbars_Dock_Area_Right;
        private Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea _MDIForm_Toolbars_Dock_Area_Bottom;
        public Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea _MDIForm_Toolbars_Dock_Area_Top;
        public Infragistics.Win.UltraWinToolbars.UltraToolbarsManager mainToolBarManager;
    }
}
