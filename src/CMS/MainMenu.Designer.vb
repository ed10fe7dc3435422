Namespace CMS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MANAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchComsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchInternalCMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTILITIESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CREATEUSERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateOfficeAssignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeDessiminationDestinationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelInternalCommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintExternalCapsuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintInternalCapsuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddOfficeDessiminationDestinationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblRole = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LblWelcome = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelArchivingNotif = New System.Windows.Forms.Label()
        Me.LabelCMSnotif = New System.Windows.Forms.Label()
        Me.LabelDNotif = New System.Windows.Forms.Label()
        Me.LabelEAnotif = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ButtonECArch = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonECCMS = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonECD = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonEA = New System.Windows.Forms.Button()
        Me.LabelENDnotif = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ButtonIndorsement = New System.Windows.Forms.Button()
        Me.ButtonReceiving = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelICArchNotif = New System.Windows.Forms.Label()
        Me.LabelICCMSNotif = New System.Windows.Forms.Label()
        Me.LabelICDNotif = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ButtonICArch = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ButtonICCMS = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ButtonICD = New System.Windows.Forms.Button()
        Me.ButtonLogD = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelDateTime = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListViewPermission = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelID = New System.Windows.Forms.Label()
        Me.LabelUserN = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MANAGEToolStripMenuItem, Me.UTILITIESToolStripMenuItem, Me.RePrintToolStripMenuItem, Me.AddOfficeDessiminationDestinationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1309, 30)
        Me.MenuStrip1.TabIndex = 26
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXITToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(64, 26)
        Me.FileToolStripMenuItem.Text = "FILE"
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(125, 26)
        Me.EXITToolStripMenuItem.Text = "EXIT"
        '
        'MANAGEToolStripMenuItem
        '
        Me.MANAGEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchComsToolStripMenuItem, Me.SearchInternalCMSToolStripMenuItem, Me.ArchiveToolStripMenuItem})
        Me.MANAGEToolStripMenuItem.Name = "MANAGEToolStripMenuItem"
        Me.MANAGEToolStripMenuItem.Size = New System.Drawing.Size(112, 26)
        Me.MANAGEToolStripMenuItem.Text = "REPORTS"
        '
        'SearchComsToolStripMenuItem
        '
        Me.SearchComsToolStripMenuItem.Name = "SearchComsToolStripMenuItem"
        Me.SearchComsToolStripMenuItem.Size = New System.Drawing.Size(321, 26)
        Me.SearchComsToolStripMenuItem.Text = "Search External Comms."
        '
        'SearchInternalCMSToolStripMenuItem
        '
        Me.SearchInternalCMSToolStripMenuItem.Name = "SearchInternalCMSToolStripMenuItem"
        Me.SearchInternalCMSToolStripMenuItem.Size = New System.Drawing.Size(321, 26)
        Me.SearchInternalCMSToolStripMenuItem.Text = "Search Internal Comms."
        '
        'ArchiveToolStripMenuItem
        '
        Me.ArchiveToolStripMenuItem.Name = "ArchiveToolStripMenuItem"
        Me.ArchiveToolStripMenuItem.Size = New System.Drawing.Size(321, 26)
        Me.ArchiveToolStripMenuItem.Text = "Archive"
        '
        'UTILITIESToolStripMenuItem
        '
        Me.UTILITIESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CREATEUSERToolStripMenuItem, Me.CreateOfficeAssignmentToolStripMenuItem, Me.OfficeDessiminationDestinationToolStripMenuItem, Me.CancelCommunicationToolStripMenuItem, Me.CancelInternalCommunicationToolStripMenuItem})
        Me.UTILITIESToolStripMenuItem.Name = "UTILITIESToolStripMenuItem"
        Me.UTILITIESToolStripMenuItem.Size = New System.Drawing.Size(193, 26)
        Me.UTILITIESToolStripMenuItem.Text = "ADMINISTRATIVE"
        '
        'CREATEUSERToolStripMenuItem
        '
        Me.CREATEUSERToolStripMenuItem.Name = "CREATEUSERToolStripMenuItem"
        Me.CREATEUSERToolStripMenuItem.Size = New System.Drawing.Size(459, 26)
        Me.CREATEUSERToolStripMenuItem.Text = "CREATE/UPDATE USER"
        '
        'CreateOfficeAssignmentToolStripMenuItem
        '
        Me.CreateOfficeAssignmentToolStripMenuItem.Name = "CreateOfficeAssignmentToolStripMenuItem"
        Me.CreateOfficeAssignmentToolStripMenuItem.Size = New System.Drawing.Size(459, 26)
        Me.CreateOfficeAssignmentToolStripMenuItem.Text = "Add Office Designation"
        '
        'OfficeDessiminationDestinationToolStripMenuItem
        '
        Me.OfficeDessiminationDestinationToolStripMenuItem.Name = "OfficeDessiminationDestinationToolStripMenuItem"
        Me.OfficeDessiminationDestinationToolStripMenuItem.Size = New System.Drawing.Size(459, 26)
        Me.OfficeDessiminationDestinationToolStripMenuItem.Text = "Add Office Dessimination Destination"
        '
        'CancelCommunicationToolStripMenuItem
        '
        Me.CancelCommunicationToolStripMenuItem.Name = "CancelCommunicationToolStripMenuItem"
        Me.CancelCommunicationToolStripMenuItem.Size = New System.Drawing.Size(459, 26)
        Me.CancelCommunicationToolStripMenuItem.Text = "Update External Communication"
        '
        'CancelInternalCommunicationToolStripMenuItem
        '
        Me.CancelInternalCommunicationToolStripMenuItem.Name = "CancelInternalCommunicationToolStripMenuItem"
        Me.CancelInternalCommunicationToolStripMenuItem.Size = New System.Drawing.Size(459, 26)
        Me.CancelInternalCommunicationToolStripMenuItem.Text = "Update Internal Communication"
        '
        'RePrintToolStripMenuItem
        '
        Me.RePrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RePrintExternalCapsuleToolStripMenuItem, Me.RePrintInternalCapsuleToolStripMenuItem})
        Me.RePrintToolStripMenuItem.Name = "RePrintToolStripMenuItem"
        Me.RePrintToolStripMenuItem.Size = New System.Drawing.Size(187, 26)
        Me.RePrintToolStripMenuItem.Text = "Re-Print Capsule"
        '
        'RePrintExternalCapsuleToolStripMenuItem
        '
        Me.RePrintExternalCapsuleToolStripMenuItem.Name = "RePrintExternalCapsuleToolStripMenuItem"
        Me.RePrintExternalCapsuleToolStripMenuItem.Size = New System.Drawing.Size(334, 26)
        Me.RePrintExternalCapsuleToolStripMenuItem.Text = "Re-Print External Capsule"
        '
        'RePrintInternalCapsuleToolStripMenuItem
        '
        Me.RePrintInternalCapsuleToolStripMenuItem.Name = "RePrintInternalCapsuleToolStripMenuItem"
        Me.RePrintInternalCapsuleToolStripMenuItem.Size = New System.Drawing.Size(334, 26)
        Me.RePrintInternalCapsuleToolStripMenuItem.Text = "Re-Print Internal Capsule"
        '
        'AddOfficeDessiminationDestinationToolStripMenuItem
        '
        Me.AddOfficeDessiminationDestinationToolStripMenuItem.Name = "AddOfficeDessiminationDestinationToolStripMenuItem"
        Me.AddOfficeDessiminationDestinationToolStripMenuItem.Size = New System.Drawing.Size(268, 26)
        Me.AddOfficeDessiminationDestinationToolStripMenuItem.Text = "Add Preset Comm. Route"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.LblRole)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.LblWelcome)
        Me.Panel1.Location = New System.Drawing.Point(909, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 30)
        Me.Panel1.TabIndex = 27
        '
        'LblRole
        '
        Me.LblRole.Font = New System.Drawing.Font("Lucida Sans", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRole.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblRole.Location = New System.Drawing.Point(218, 1)
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(126, 28)
        Me.LblRole.TabIndex = 24
        Me.LblRole.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.power_electricity_printer_work_switch_512
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(343, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 30)
        Me.Button2.TabIndex = 24
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LblWelcome
        '
        Me.LblWelcome.BackColor = System.Drawing.Color.Transparent
        Me.LblWelcome.Font = New System.Drawing.Font("Lucida Sans", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWelcome.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblWelcome.Location = New System.Drawing.Point(13, 2)
        Me.LblWelcome.Name = "LblWelcome"
        Me.LblWelcome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblWelcome.Size = New System.Drawing.Size(205, 28)
        Me.LblWelcome.TabIndex = 17
        Me.LblWelcome.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.LabelArchivingNotif)
        Me.Panel2.Controls.Add(Me.LabelCMSnotif)
        Me.Panel2.Controls.Add(Me.LabelDNotif)
        Me.Panel2.Controls.Add(Me.LabelEAnotif)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.ButtonECArch)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.ButtonECCMS)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.ButtonECD)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.ButtonEA)
        Me.Panel2.Controls.Add(Me.LabelENDnotif)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.ButtonIndorsement)
        Me.Panel2.Controls.Add(Me.ButtonReceiving)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(12, 131)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1287, 231)
        Me.Panel2.TabIndex = 28
        '
        'LabelArchivingNotif
        '
        Me.LabelArchivingNotif.BackColor = System.Drawing.Color.LightBlue
        Me.LabelArchivingNotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArchivingNotif.ForeColor = System.Drawing.Color.Red
        Me.LabelArchivingNotif.Location = New System.Drawing.Point(1217, 65)
        Me.LabelArchivingNotif.Name = "LabelArchivingNotif"
        Me.LabelArchivingNotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelArchivingNotif.TabIndex = 88
        Me.LabelArchivingNotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCMSnotif
        '
        Me.LabelCMSnotif.BackColor = System.Drawing.Color.LightBlue
        Me.LabelCMSnotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCMSnotif.ForeColor = System.Drawing.Color.Red
        Me.LabelCMSnotif.Location = New System.Drawing.Point(1022, 65)
        Me.LabelCMSnotif.Name = "LabelCMSnotif"
        Me.LabelCMSnotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelCMSnotif.TabIndex = 87
        Me.LabelCMSnotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDNotif
        '
        Me.LabelDNotif.BackColor = System.Drawing.Color.LightBlue
        Me.LabelDNotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDNotif.ForeColor = System.Drawing.Color.Red
        Me.LabelDNotif.Location = New System.Drawing.Point(803, 65)
        Me.LabelDNotif.Name = "LabelDNotif"
        Me.LabelDNotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelDNotif.TabIndex = 86
        Me.LabelDNotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEAnotif
        '
        Me.LabelEAnotif.BackColor = System.Drawing.Color.LightBlue
        Me.LabelEAnotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEAnotif.ForeColor = System.Drawing.Color.Red
        Me.LabelEAnotif.Location = New System.Drawing.Point(561, 65)
        Me.LabelEAnotif.Name = "LabelEAnotif"
        Me.LabelEAnotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelEAnotif.TabIndex = 85
        Me.LabelEAnotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(1059, 122)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.TabIndex = 84
        Me.PictureBox4.TabStop = False
        '
        'ButtonECArch
        '
        Me.ButtonECArch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonECArch.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonECArch.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonECArch.Location = New System.Drawing.Point(1116, 86)
        Me.ButtonECArch.Name = "ButtonECArch"
        Me.ButtonECArch.Size = New System.Drawing.Size(159, 131)
        Me.ButtonECArch.TabIndex = 83
        Me.ButtonECArch.Text = "Archiving"
        Me.ButtonECArch.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(840, 122)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.TabIndex = 82
        Me.PictureBox3.TabStop = False
        '
        'ButtonECCMS
        '
        Me.ButtonECCMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonECCMS.Font = New System.Drawing.Font("Retroica", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonECCMS.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonECCMS.Location = New System.Drawing.Point(895, 86)
        Me.ButtonECCMS.Name = "ButtonECCMS"
        Me.ButtonECCMS.Size = New System.Drawing.Size(159, 131)
        Me.ButtonECCMS.TabIndex = 81
        Me.ButtonECCMS.Text = "CMS Administrator"
        Me.ButtonECCMS.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(598, 122)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabIndex = 80
        Me.PictureBox2.TabStop = False
        '
        'ButtonECD
        '
        Me.ButtonECD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonECD.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonECD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonECD.Location = New System.Drawing.Point(653, 86)
        Me.ButtonECD.Name = "ButtonECD"
        Me.ButtonECD.Size = New System.Drawing.Size(182, 131)
        Me.ButtonECD.TabIndex = 79
        Me.ButtonECD.Text = "Dissemination"
        Me.ButtonECD.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(392, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'ButtonEA
        '
        Me.ButtonEA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEA.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonEA.Location = New System.Drawing.Point(447, 86)
        Me.ButtonEA.Name = "ButtonEA"
        Me.ButtonEA.Size = New System.Drawing.Size(146, 131)
        Me.ButtonEA.TabIndex = 77
        Me.ButtonEA.Text = "Executive Actions"
        Me.ButtonEA.UseVisualStyleBackColor = True
        '
        'LabelENDnotif
        '
        Me.LabelENDnotif.BackColor = System.Drawing.Color.LightBlue
        Me.LabelENDnotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelENDnotif.ForeColor = System.Drawing.Color.Red
        Me.LabelENDnotif.Location = New System.Drawing.Point(355, 65)
        Me.LabelENDnotif.Name = "LabelENDnotif"
        Me.LabelENDnotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelENDnotif.TabIndex = 76
        Me.LabelENDnotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(157, 122)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.TabIndex = 75
        Me.PictureBox8.TabStop = False
        '
        'ButtonIndorsement
        '
        Me.ButtonIndorsement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIndorsement.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIndorsement.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonIndorsement.Location = New System.Drawing.Point(212, 86)
        Me.ButtonIndorsement.Name = "ButtonIndorsement"
        Me.ButtonIndorsement.Size = New System.Drawing.Size(175, 131)
        Me.ButtonIndorsement.TabIndex = 2
        Me.ButtonIndorsement.Text = "Transmittal Endorsement"
        Me.ButtonIndorsement.UseVisualStyleBackColor = True
        '
        'ButtonReceiving
        '
        Me.ButtonReceiving.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReceiving.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReceiving.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonReceiving.Location = New System.Drawing.Point(6, 86)
        Me.ButtonReceiving.Name = "ButtonReceiving"
        Me.ButtonReceiving.Size = New System.Drawing.Size(146, 131)
        Me.ButtonReceiving.TabIndex = 1
        Me.ButtonReceiving.Text = "Receive Document"
        Me.ButtonReceiving.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.CadetBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-1, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1285, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "EXTERNAL COMMUNICATION"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.LabelICArchNotif)
        Me.Panel3.Controls.Add(Me.LabelICCMSNotif)
        Me.Panel3.Controls.Add(Me.LabelICDNotif)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.ButtonICArch)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.ButtonICCMS)
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Controls.Add(Me.ButtonICD)
        Me.Panel3.Controls.Add(Me.ButtonLogD)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(11, 375)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1287, 231)
        Me.Panel3.TabIndex = 29
        '
        'LabelICArchNotif
        '
        Me.LabelICArchNotif.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelICArchNotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelICArchNotif.ForeColor = System.Drawing.Color.Red
        Me.LabelICArchNotif.Location = New System.Drawing.Point(1136, 65)
        Me.LabelICArchNotif.Name = "LabelICArchNotif"
        Me.LabelICArchNotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelICArchNotif.TabIndex = 88
        Me.LabelICArchNotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelICCMSNotif
        '
        Me.LabelICCMSNotif.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelICCMSNotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelICCMSNotif.ForeColor = System.Drawing.Color.Red
        Me.LabelICCMSNotif.Location = New System.Drawing.Point(851, 65)
        Me.LabelICCMSNotif.Name = "LabelICCMSNotif"
        Me.LabelICCMSNotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelICCMSNotif.TabIndex = 87
        Me.LabelICCMSNotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelICDNotif
        '
        Me.LabelICDNotif.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelICDNotif.Font = New System.Drawing.Font("Retroica", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelICDNotif.ForeColor = System.Drawing.Color.Red
        Me.LabelICDNotif.Location = New System.Drawing.Point(548, 65)
        Me.LabelICDNotif.Name = "LabelICDNotif"
        Me.LabelICDNotif.Size = New System.Drawing.Size(62, 54)
        Me.LabelICDNotif.TabIndex = 86
        Me.LabelICDNotif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(913, 122)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.TabIndex = 84
        Me.PictureBox5.TabStop = False
        '
        'ButtonICArch
        '
        Me.ButtonICArch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonICArch.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonICArch.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonICArch.Location = New System.Drawing.Point(986, 86)
        Me.ButtonICArch.Name = "ButtonICArch"
        Me.ButtonICArch.Size = New System.Drawing.Size(182, 131)
        Me.ButtonICArch.TabIndex = 83
        Me.ButtonICArch.Text = "Archiving"
        Me.ButtonICArch.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(617, 122)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.TabIndex = 82
        Me.PictureBox6.TabStop = False
        '
        'ButtonICCMS
        '
        Me.ButtonICCMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonICCMS.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonICCMS.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonICCMS.Location = New System.Drawing.Point(701, 86)
        Me.ButtonICCMS.Name = "ButtonICCMS"
        Me.ButtonICCMS.Size = New System.Drawing.Size(182, 131)
        Me.ButtonICCMS.TabIndex = 81
        Me.ButtonICCMS.Text = "CMS Admistrator"
        Me.ButtonICCMS.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Arrow
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(313, 122)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.TabIndex = 80
        Me.PictureBox7.TabStop = False
        '
        'ButtonICD
        '
        Me.ButtonICD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonICD.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonICD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonICD.Location = New System.Drawing.Point(398, 86)
        Me.ButtonICD.Name = "ButtonICD"
        Me.ButtonICD.Size = New System.Drawing.Size(182, 131)
        Me.ButtonICD.TabIndex = 79
        Me.ButtonICD.Text = "Dissemination"
        Me.ButtonICD.UseVisualStyleBackColor = True
        '
        'ButtonLogD
        '
        Me.ButtonLogD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLogD.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLogD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonLogD.Location = New System.Drawing.Point(108, 86)
        Me.ButtonLogD.Name = "ButtonLogD"
        Me.ButtonLogD.Size = New System.Drawing.Size(182, 131)
        Me.ButtonLogD.TabIndex = 77
        Me.ButtonLogD.Text = "Log Document"
        Me.ButtonLogD.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Teal
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Retroica", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(-1, -1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1285, 50)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "INTERNAL COMMUNICATION"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDateTime
        '
        Me.LabelDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDateTime.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDateTime.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTime.Location = New System.Drawing.Point(3, 628)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(259, 18)
        Me.LabelDateTime.TabIndex = 72
        Me.LabelDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Retroica", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1309, 47)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Office of the City Mayor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListViewPermission
        '
        Me.ListViewPermission.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ListViewPermission.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader9})
        Me.ListViewPermission.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewPermission.FullRowSelect = True
        Me.ListViewPermission.Location = New System.Drawing.Point(491, 199)
        Me.ListViewPermission.Margin = New System.Windows.Forms.Padding(4)
        Me.ListViewPermission.Name = "ListViewPermission"
        Me.ListViewPermission.Size = New System.Drawing.Size(327, 251)
        Me.ListViewPermission.TabIndex = 190
        Me.ListViewPermission.UseCompatibleStateImageBehavior = False
        Me.ListViewPermission.View = System.Windows.Forms.View.Details
        Me.ListViewPermission.Visible = False
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "PermissionType"
        Me.ColumnHeader7.Width = 153
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "UserPermission"
        Me.ColumnHeader9.Width = 163
        '
        'LabelID
        '
        Me.LabelID.BackColor = System.Drawing.Color.Transparent
        Me.LabelID.Font = New System.Drawing.Font("Lucida Sans", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelID.Location = New System.Drawing.Point(1020, 101)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelID.Size = New System.Drawing.Size(205, 28)
        Me.LabelID.TabIndex = 191
        Me.LabelID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelID.Visible = False
        '
        'LabelUserN
        '
        Me.LabelUserN.BackColor = System.Drawing.Color.Transparent
        Me.LabelUserN.Font = New System.Drawing.Font("Lucida Sans", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUserN.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelUserN.Location = New System.Drawing.Point(1020, 100)
        Me.LabelUserN.Name = "LabelUserN"
        Me.LabelUserN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelUserN.Size = New System.Drawing.Size(205, 28)
        Me.LabelUserN.TabIndex = 192
        Me.LabelUserN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelUserN.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(323, 23)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(112, 112)
        Me.PictureBox10.TabIndex = 76
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.mis
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(871, 19)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(143, 143)
        Me.PictureBox11.TabIndex = 77
        Me.PictureBox11.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1309, 648)
        Me.Controls.Add(Me.LabelUserN)
        Me.Controls.Add(Me.LabelID)
        Me.Controls.Add(Me.LabelDateTime)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListViewPermission)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MANAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTILITIESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CREATEUSERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblRole As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LblWelcome As System.Windows.Forms.Label
    Friend WithEvents CreateOfficeAssignmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeDessiminationDestinationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonReceiving As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonIndorsement As System.Windows.Forms.Button
    Friend WithEvents LabelENDnotif As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonEA As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonECD As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonECCMS As System.Windows.Forms.Button
    Friend WithEvents ButtonECArch As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelCMSnotif As System.Windows.Forms.Label
    Friend WithEvents LabelDNotif As System.Windows.Forms.Label
    Friend WithEvents LabelEAnotif As System.Windows.Forms.Label
    Friend WithEvents LabelArchivingNotif As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelICArchNotif As System.Windows.Forms.Label
    Friend WithEvents LabelICCMSNotif As System.Windows.Forms.Label
    Friend WithEvents LabelICDNotif As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonICArch As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonICCMS As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonICD As System.Windows.Forms.Button
    Friend WithEvents ButtonLogD As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SearchInternalCMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents CancelCommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelInternalCommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListViewPermission As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelUserN As System.Windows.Forms.Label
    Friend WithEvents LabelID As System.Windows.Forms.Label
    Friend WithEvents RePrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RePrintExternalCapsuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RePrintInternalCapsuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddOfficeDessiminationDestinationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchComsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
