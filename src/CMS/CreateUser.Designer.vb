Namespace CMS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateUser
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
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.TextID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.User_ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.TextSearchLname = New System.Windows.Forms.TextBox()
        Me.TextCpass = New System.Windows.Forms.TextBox()
        Me.Textpass = New System.Windows.Forms.TextBox()
        Me.ComboBoxRole = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.Textusername = New System.Windows.Forms.TextBox()
        Me.TextFirstN = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnUpdate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxOfficeDes = New System.Windows.Forms.ComboBox()
        Me.ClassOfficeDesignationDatasetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Labeluserperm = New System.Windows.Forms.Label()
        Me.Labeluserpermission = New System.Windows.Forms.Label()
        Me.CheckBoxEC1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEC2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEC3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIC1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEC5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIC2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEC6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIC4 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ListViewPermission = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        CType(Me.ClassOfficeDesignationDatasetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Role"
        Me.ColumnHeader8.Width = 163
        '
        'TextID
        '
        Me.TextID.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextID.Location = New System.Drawing.Point(463, 308)
        Me.TextID.Name = "TextID"
        Me.TextID.Size = New System.Drawing.Size(43, 41)
        Me.TextID.TabIndex = 173
        Me.TextID.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label4.Location = New System.Drawing.Point(3, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 21)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "UserName:"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Username"
        Me.ColumnHeader5.Width = 100
        '
        'User_ListView
        '
        Me.User_ListView.BackColor = System.Drawing.Color.LightSteelBlue
        Me.User_ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader5, Me.ColumnHeader8, Me.ColumnHeader3})
        Me.User_ListView.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_ListView.FullRowSelect = True
        Me.User_ListView.Location = New System.Drawing.Point(462, 86)
        Me.User_ListView.Margin = New System.Windows.Forms.Padding(4)
        Me.User_ListView.Name = "User_ListView"
        Me.User_ListView.Size = New System.Drawing.Size(624, 310)
        Me.User_ListView.TabIndex = 166
        Me.User_ListView.UseCompatibleStateImageBehavior = False
        Me.User_ListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ID"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 180
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Office Assignment"
        Me.ColumnHeader3.Width = 183
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(5, 113)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 26)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(457, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 31)
        Me.Label16.TabIndex = 170
        Me.Label16.Text = "Name :"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(977, 40)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 40)
        Me.Button1.TabIndex = 169
        Me.Button1.Text = "CLEAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOK.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!)
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnOK.Location = New System.Drawing.Point(853, 41)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(120, 39)
        Me.btnOK.TabIndex = 168
        Me.btnOK.Text = "SEARCH"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'TextSearchLname
        '
        Me.TextSearchLname.Font = New System.Drawing.Font("Lucida Sans", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSearchLname.Location = New System.Drawing.Point(463, 43)
        Me.TextSearchLname.Margin = New System.Windows.Forms.Padding(4)
        Me.TextSearchLname.Name = "TextSearchLname"
        Me.TextSearchLname.Size = New System.Drawing.Size(382, 39)
        Me.TextSearchLname.TabIndex = 7
        '
        'TextCpass
        '
        Me.TextCpass.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCpass.Location = New System.Drawing.Point(246, 227)
        Me.TextCpass.Name = "TextCpass"
        Me.TextCpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextCpass.Size = New System.Drawing.Size(210, 32)
        Me.TextCpass.TabIndex = 4
        '
        'Textpass
        '
        Me.Textpass.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textpass.Location = New System.Drawing.Point(149, 177)
        Me.Textpass.Name = "Textpass"
        Me.Textpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Textpass.Size = New System.Drawing.Size(307, 32)
        Me.Textpass.TabIndex = 3
        '
        'ComboBoxRole
        '
        Me.ComboBoxRole.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRole.FormattingEnabled = True
        Me.ComboBoxRole.ItemHeight = 24
        Me.ComboBoxRole.Items.AddRange(New Object() {"Administrator", "Encoder"})
        Me.ComboBoxRole.Location = New System.Drawing.Point(83, 276)
        Me.ComboBoxRole.Name = "ComboBoxRole"
        Me.ComboBoxRole.Size = New System.Drawing.Size(373, 32)
        Me.ComboBoxRole.TabIndex = 5
        Me.ComboBoxRole.Text = "Administrator"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label7.Location = New System.Drawing.Point(5, 283)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 21)
        Me.Label7.TabIndex = 160
        Me.Label7.Text = "Role:"
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCancel.Location = New System.Drawing.Point(631, 563)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(127, 42)
        Me.BtnCancel.TabIndex = 155
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnClear.Location = New System.Drawing.Point(482, 563)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(127, 42)
        Me.BtnClear.TabIndex = 154
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'Textusername
        '
        Me.Textusername.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textusername.Location = New System.Drawing.Point(148, 126)
        Me.Textusername.Name = "Textusername"
        Me.Textusername.Size = New System.Drawing.Size(308, 32)
        Me.Textusername.TabIndex = 2
        '
        'TextFirstN
        '
        Me.TextFirstN.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFirstN.Location = New System.Drawing.Point(149, 77)
        Me.TextFirstN.Name = "TextFirstN"
        Me.TextFirstN.Size = New System.Drawing.Size(307, 32)
        Me.TextFirstN.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(5, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 26)
        Me.Label12.TabIndex = 163
        Me.Label12.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(5, 212)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 26)
        Me.Label15.TabIndex = 165
        Me.Label15.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(6, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 26)
        Me.Label14.TabIndex = 164
        Me.Label14.Text = "*"
        '
        'BtnAdd
        '
        Me.BtnAdd.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAdd.Location = New System.Drawing.Point(342, 563)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(117, 42)
        Me.BtnAdd.TabIndex = 153
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnUpdate.Location = New System.Drawing.Point(342, 571)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(117, 33)
        Me.BtnUpdate.TabIndex = 171
        Me.BtnUpdate.Text = "Update"
        Me.BtnUpdate.UseVisualStyleBackColor = True
        Me.BtnUpdate.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label5.Location = New System.Drawing.Point(3, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 21)
        Me.Label5.TabIndex = 158
        Me.Label5.Text = "Password:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label1.Location = New System.Drawing.Point(3, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 21)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label6.Location = New System.Drawing.Point(3, 235)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(197, 21)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "Confirm Password:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(4, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 26)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Font = New System.Drawing.Font("Retroica", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label17.Location = New System.Drawing.Point(7, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(245, 36)
        Me.Label17.TabIndex = 172
        Me.Label17.Text = "User Details"
        '
        'ComboBoxOfficeDes
        '
        Me.ComboBoxOfficeDes.DataSource = Me.ClassOfficeDesignationDatasetBindingSource
        Me.ComboBoxOfficeDes.DisplayMember = "OfficeName"
        Me.ComboBoxOfficeDes.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOfficeDes.FormattingEnabled = True
        Me.ComboBoxOfficeDes.ItemHeight = 24
        Me.ComboBoxOfficeDes.Location = New System.Drawing.Point(16, 350)
        Me.ComboBoxOfficeDes.Name = "ComboBoxOfficeDes"
        Me.ComboBoxOfficeDes.Size = New System.Drawing.Size(437, 32)
        Me.ComboBoxOfficeDes.TabIndex = 6
        '
        'ClassOfficeDesignationDatasetBindingSource
        '
        Me.ClassOfficeDesignationDatasetBindingSource.DataSource = GetType(CMS.ClassOfficeDesignationDataset)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Retroica", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(4, 324)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 21)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = "Office Designation:"
        '
        'Labeluserperm
        '
        Me.Labeluserperm.AutoSize = True
        Me.Labeluserperm.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeluserperm.Location = New System.Drawing.Point(31, 383)
        Me.Labeluserperm.Name = "Labeluserperm"
        Me.Labeluserperm.Size = New System.Drawing.Size(169, 21)
        Me.Labeluserperm.TabIndex = 176
        Me.Labeluserperm.Text = "User Permission"
        '
        'Labeluserpermission
        '
        Me.Labeluserpermission.AutoSize = True
        Me.Labeluserpermission.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeluserpermission.ForeColor = System.Drawing.Color.Red
        Me.Labeluserpermission.Location = New System.Drawing.Point(8, 380)
        Me.Labeluserpermission.Name = "Labeluserpermission"
        Me.Labeluserpermission.Size = New System.Drawing.Size(26, 26)
        Me.Labeluserpermission.TabIndex = 177
        Me.Labeluserpermission.Text = "*"
        '
        'CheckBoxEC1
        '
        Me.CheckBoxEC1.AutoSize = True
        Me.CheckBoxEC1.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEC1.Location = New System.Drawing.Point(97, 27)
        Me.CheckBoxEC1.Name = "CheckBoxEC1"
        Me.CheckBoxEC1.Size = New System.Drawing.Size(266, 25)
        Me.CheckBoxEC1.TabIndex = 178
        Me.CheckBoxEC1.Text = "Receive Communication"
        Me.CheckBoxEC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEC1.UseVisualStyleBackColor = True
        '
        'CheckBoxEC2
        '
        Me.CheckBoxEC2.AutoSize = True
        Me.CheckBoxEC2.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEC2.Location = New System.Drawing.Point(419, 27)
        Me.CheckBoxEC2.Name = "CheckBoxEC2"
        Me.CheckBoxEC2.Size = New System.Drawing.Size(281, 25)
        Me.CheckBoxEC2.TabIndex = 179
        Me.CheckBoxEC2.Text = "Transmittal Endorsement"
        Me.CheckBoxEC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEC2.UseVisualStyleBackColor = True
        '
        'CheckBoxEC3
        '
        Me.CheckBoxEC3.AutoSize = True
        Me.CheckBoxEC3.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEC3.Location = New System.Drawing.Point(775, 27)
        Me.CheckBoxEC3.Name = "CheckBoxEC3"
        Me.CheckBoxEC3.Size = New System.Drawing.Size(193, 25)
        Me.CheckBoxEC3.TabIndex = 180
        Me.CheckBoxEC3.Text = "Executive Action"
        Me.CheckBoxEC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEC3.UseVisualStyleBackColor = True
        '
        'CheckBoxIC1
        '
        Me.CheckBoxIC1.AutoSize = True
        Me.CheckBoxIC1.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxIC1.Location = New System.Drawing.Point(178, 33)
        Me.CheckBoxIC1.Name = "CheckBoxIC1"
        Me.CheckBoxIC1.Size = New System.Drawing.Size(225, 25)
        Me.CheckBoxIC1.TabIndex = 181
        Me.CheckBoxIC1.Text = "Log Communication"
        Me.CheckBoxIC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxIC1.UseVisualStyleBackColor = True
        '
        'CheckBoxEC5
        '
        Me.CheckBoxEC5.AutoSize = True
        Me.CheckBoxEC5.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEC5.Location = New System.Drawing.Point(287, 56)
        Me.CheckBoxEC5.Name = "CheckBoxEC5"
        Me.CheckBoxEC5.Size = New System.Drawing.Size(169, 25)
        Me.CheckBoxEC5.TabIndex = 182
        Me.CheckBoxEC5.Text = "Dissemination"
        Me.CheckBoxEC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEC5.UseVisualStyleBackColor = True
        '
        'CheckBoxIC2
        '
        Me.CheckBoxIC2.AutoSize = True
        Me.CheckBoxIC2.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxIC2.Location = New System.Drawing.Point(461, 33)
        Me.CheckBoxIC2.Name = "CheckBoxIC2"
        Me.CheckBoxIC2.Size = New System.Drawing.Size(169, 25)
        Me.CheckBoxIC2.TabIndex = 183
        Me.CheckBoxIC2.Text = "Dissemination"
        Me.CheckBoxIC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxIC2.UseVisualStyleBackColor = True
        '
        'CheckBoxEC6
        '
        Me.CheckBoxEC6.AutoSize = True
        Me.CheckBoxEC6.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEC6.Location = New System.Drawing.Point(658, 56)
        Me.CheckBoxEC6.Name = "CheckBoxEC6"
        Me.CheckBoxEC6.Size = New System.Drawing.Size(122, 25)
        Me.CheckBoxEC6.TabIndex = 184
        Me.CheckBoxEC6.Text = "Archiving"
        Me.CheckBoxEC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEC6.UseVisualStyleBackColor = True
        '
        'CheckBoxIC4
        '
        Me.CheckBoxIC4.AutoSize = True
        Me.CheckBoxIC4.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxIC4.Location = New System.Drawing.Point(702, 33)
        Me.CheckBoxIC4.Name = "CheckBoxIC4"
        Me.CheckBoxIC4.Size = New System.Drawing.Size(122, 25)
        Me.CheckBoxIC4.TabIndex = 185
        Me.CheckBoxIC4.Text = "Archiving"
        Me.CheckBoxIC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxIC4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CheckBoxEC5)
        Me.Panel1.Controls.Add(Me.CheckBoxEC6)
        Me.Panel1.Controls.Add(Me.CheckBoxEC3)
        Me.Panel1.Controls.Add(Me.CheckBoxEC2)
        Me.Panel1.Controls.Add(Me.CheckBoxEC1)
        Me.Panel1.Location = New System.Drawing.Point(7, 403)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1071, 89)
        Me.Panel1.TabIndex = 186
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkRed
        Me.Label3.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1069, 23)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "EXTERNAL COMMUNICATION PERMISSION"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.CheckBoxIC1)
        Me.Panel2.Controls.Add(Me.CheckBoxIC4)
        Me.Panel2.Controls.Add(Me.CheckBoxIC2)
        Me.Panel2.Location = New System.Drawing.Point(7, 491)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1071, 65)
        Me.Panel2.TabIndex = 188
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightCoral
        Me.Label10.Font = New System.Drawing.Font("Retroica", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(1069, 23)
        Me.Label10.TabIndex = 186
        Me.Label10.Text = "INTERNAL COMMUNICATION PERMISSION"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListViewPermission
        '
        Me.ListViewPermission.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ListViewPermission.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader9})
        Me.ListViewPermission.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewPermission.FullRowSelect = True
        Me.ListViewPermission.Location = New System.Drawing.Point(555, 126)
        Me.ListViewPermission.Margin = New System.Windows.Forms.Padding(4)
        Me.ListViewPermission.Name = "ListViewPermission"
        Me.ListViewPermission.Size = New System.Drawing.Size(327, 251)
        Me.ListViewPermission.TabIndex = 189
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
        'CreateUser
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 611)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ComboBoxOfficeDes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TextSearchLname)
        Me.Controls.Add(Me.TextCpass)
        Me.Controls.Add(Me.Textpass)
        Me.Controls.Add(Me.ComboBoxRole)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.Textusername)
        Me.Controls.Add(Me.TextFirstN)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Labeluserpermission)
        Me.Controls.Add(Me.Labeluserperm)
        Me.Controls.Add(Me.ListViewPermission)
        Me.Controls.Add(Me.User_ListView)
        Me.Name = "CreateUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CreateUser"
        CType(Me.ClassOfficeDesignationDatasetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents User_ListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents TextSearchLname As System.Windows.Forms.TextBox
    Friend WithEvents TextCpass As System.Windows.Forms.TextBox
    Friend WithEvents Textpass As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxRole As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents Textusername As System.Windows.Forms.TextBox
    Friend WithEvents TextFirstN As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnUpdate As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOfficeDes As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ClassOfficeDesignationDatasetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Labeluserperm As System.Windows.Forms.Label
    Friend WithEvents Labeluserpermission As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEC5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEC6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIC4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ListViewPermission As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
