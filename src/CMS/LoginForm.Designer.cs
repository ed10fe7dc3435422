namespace CMS
{
    partial class LoginForm
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            this.ultraFormManagerLogin = new Infragistics.Win.UltraWinForm.UltraFormManager(this.components);
            this.LoginForm_Fill_Panel = new System.Windows.Forms.Panel();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.txtPassword = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.txtLoginid = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnSubmit = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this._LoginForm_UltraFormManager_Dock_Area_Left = new Infragistics.Win.UltraWinForm.UltraFormDockArea();
            this._LoginForm_UltraFormManager_Dock_Area_Right = new Infragistics.Win.UltraWinForm.UltraFormDockArea();
            this._LoginForm_UltraFormManager_Dock_Area_Top = new Infragistics.Win.UltraWinForm.UltraFormDockArea();
            this._LoginForm_UltraFormManager_Dock_Area_Bottom = new Infragistics.Win.UltraWinForm.UltraFormDockArea();
            ((System.ComponentModel.ISupportInitialize)(this.ultraFormManagerLogin)).BeginInit();
            this.LoginForm_Fill_Panel.SuspendLayout();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtPassword)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtLoginid)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.SuspendLayout();
            // 
            // ultraFormManagerLogin
            // 
            this.ultraFormManagerLogin.Form = this;
            // 
            // LoginForm_Fill_Panel
            // 
            this.LoginForm_Fill_Panel.Controls.Add(this.uPanelBody);
            this.LoginForm_Fill_Panel.Controls.Add(this.uPanelBottom);
            this.LoginForm_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default;
            this.LoginForm_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill;
            this.LoginForm_Fill_Panel.Location = new System.Drawing.Point(4, 27);
            this.LoginForm_Fill_Panel.Name = "LoginForm_Fill_Panel";
            this.LoginForm_Fill_Panel.Size = new System.Drawing.Size(300, 197);
            this.LoginForm_Fill_Panel.TabIndex = 0;
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.txtPassword);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelBody.ClientArea.Controls.Add(this.txtLoginid);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(0, 0);
            this.uPanelBody.Margin = new System.Windows.Forms.Padding(10);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(300, 167);
            this.uPanelBody.TabIndex = 15;
            // 
            // txtPassword
            // 
            appearance1.FontData.Name = "Wingdings";
            this.txtPassword.Appearance = appearance1;
            this.txtPassword.Font = new System.Drawing.Font("Wingdings 2", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPassword.Location = new System.Drawing.Point(9, 88);
            this.txtPassword.Name = "txtPassword";
            this.txtPassword.PasswordChar = 'v';
            this.txtPassword.Size = new System.Drawing.Size(265, 22);
            this.txtPassword.TabIndex = 17;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(9, 66);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(56, 16);
            this.ultraLabel2.TabIndex = 16;
            this.ultraLabel2.Text = "Password";
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(9, 12);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel1.TabIndex = 15;
            this.ultraLabel1.Text = "Login Id";
            // 
            // txtLoginid
            // 
            this.txtLoginid.Location = new System.Drawing.Point(9, 34);
            this.txtLoginid.Name = "txtLoginid";
            this.txtLoginid.Size = new System.Drawing.Size(265, 23);
            this.txtLoginid.TabIndex = 13;
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSubmit);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(0, 167);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(300, 30);
            this.uPanelBottom.TabIndex = 16;
            // 
            // uBtnSubmit
            // 
            this.uBtnSubmit.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSubmit.Location = new System.Drawing.Point(150, 0);
            this.uBtnSubmit.Name = "uBtnSubmit";
            this.uBtnSubmit.Size = new System.Drawing.Size(75, 30);
            this.uBtnSubmit.TabIndex = 7;
            this.uBtnSubmit.Text = "Submit";
            this.uBtnSubmit.UseFlatMode = Infragistics.Win.DefaultableBoolean.True;
            this.uBtnSubmit.Click += new System.EventHandler(this.uBtnSubmit_Click);
            // 
            // uBtnClose
            // 
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(225, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 6;
            this.uBtnClose.Text = "Close";
            this.uBtnClose.Click += new System.EventHandler(this.uBtnClose_Click);
            // 
            // _LoginForm_UltraFormManager_Dock_Area_Left
            // 
            this._LoginForm_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._LoginForm_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._LoginForm_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left;
            this._LoginForm_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText;
            this._LoginForm_UltraFormManager_Dock_Area_Left.FormManager = this.ultraFormManagerLogin;
            this._LoginForm_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 4;
            this._LoginForm_UltraFormManager_Dock_Area_Left.Location = new System.Drawing.Point(0, 27);
            this._LoginForm_UltraFormManager_Dock_Area_Left.Name = "_LoginForm_UltraFormManager_Dock_Area_Left";
            this._LoginForm_UltraFormManager_Dock_Area_Left.Size = new System.Drawing.Size(4, 197);
            // 
            // _LoginForm_UltraFormManager_Dock_Area_Right
            // 
            this._LoginForm_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._LoginForm_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._LoginForm_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right;
            this._LoginForm_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText;
            this._LoginForm_UltraFormManager_Dock_Area_Right.FormManager = this.ultraFormManagerLogin;
            this._LoginForm_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 4;
            this._LoginForm_UltraFormManager_Dock_Area_Right.Location = new System.Drawing.Point(304, 27);
            this._LoginForm_UltraFormManager_Dock_Area_Right.Name = "_LoginForm_UltraFormManager_Dock_Area_Right";
            this._LoginForm_UltraFormManager_Dock_Area_Right.Size = new System.Drawing.Size(4, 197);
            // 
            // _LoginForm_UltraFormManager_Dock_Area_Top
            // 
            this._LoginForm_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._LoginForm_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._LoginForm_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top;
            this._LoginForm_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText;
            this._LoginForm_UltraFormManager_Dock_Area_Top.FormManager = this.ultraFormManagerLogin;
            this._LoginForm_UltraFormManager_Dock_Area_Top.Location = new System.Drawing.Point(0, 0);
            this._LoginForm_UltraFormManager_Dock_Area_Top.Name = "_LoginForm_UltraFormManager_Dock_Area_Top";
            this._LoginForm_UltraFormManager_Dock_Area_Top.Size = new System.Drawing.Size(308, 27);
            // 
            // _LoginForm_UltraFormManager_Dock_Area_Bottom
            // 
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping;
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(191)))), ((int)(((byte)(219)))), ((int)(((byte)(255)))));
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom;
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText;
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.FormManager = this.ultraFormManagerLogin;
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 4;
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.Location = new System.Drawing.Point(0, 224);
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.Name = "_LoginForm_UltraFormManager_Dock_Area_Bottom";
            this._LoginForm_UltraFormManager_Dock_Area_Bottom.Size = new System.Drawing.Size(308, 4);
            // 
            // LoginForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(308, 228);
            this.ControlBox = false;
            this.Controls.Add(this.LoginForm_Fill_Panel);
            this.Controls.Add(this._LoginForm_UltraFormManager_Dock_Area_Left);
            this.Controls.Add(this._LoginForm_UltraFormManager_Dock_Area_Right);
            this.Controls.Add(this._LoginForm_UltraFormManager_Dock_Area_Top);
            this.Controls.Add(this._LoginForm_UltraFormManager_Dock_Area_Bottom);
            this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Name = "LoginForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Security";
            this.Load += new System.EventHandler(this.LoginForm_Load);
            ((System.ComponentModel.ISupportInitialize)(this.ultraFormManagerLogin)).EndInit();
            this.LoginForm_Fill_Panel.ResumeLayout(false);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.txtPassword)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtLoginid)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        private Infragistics.Win.UltraWinForm.UltraFormManager ultraFormManagerLogin;
        private System.Windows.Forms.Panel LoginForm_Fill_Panel;
        private Infragistics.Win.UltraWinForm.UltraFormDockArea _LoginForm_UltraFormManager_Dock_Area_Left;
        private Infragistics.Win.UltraWinForm.UltraFormDockArea _LoginForm_UltraFormManager_Dock_Area_Right;
        private Infragistics.Win.UltraWinForm.UltraFormDockArea _LoginForm_UltraFormManager_Dock_Area_Top;
        private Infragistics.Win.UltraWinForm.UltraFormDockArea _LoginForm_UltraFormManager_Dock_Area_Bottom;
        private Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor txtLoginid;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnSubmit;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor txtPassword;
    }
}
