Namespace CMS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArchivingDetails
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.TextBoxShelfNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePickerTO = New System.Windows.Forms.DateTimePicker()
        Me.LabelTO = New System.Windows.Forms.Label()
        Me.LabelFROM = New System.Windows.Forms.Label()
        Me.DateTimePickerFROM = New System.Windows.Forms.DateTimePicker()
        Me.CheckBoxFilterByDate = New System.Windows.Forms.CheckBox()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.TextBoxFromOffice = New System.Windows.Forms.TextBox()
        Me.TextBoxLogNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBoxInternalRemarks = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxShelf = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelDateTime = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.LabelSubject = New System.Windows.Forms.Label()
        Me.LabelLogNo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelDocumentTitle = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.ButtonPrint)
        Me.Panel1.Controls.Add(Me.TextBoxShelfNo)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.DateTimePickerTO)
        Me.Panel1.Controls.Add(Me.LabelTO)
        Me.Panel1.Controls.Add(Me.LabelFROM)
        Me.Panel1.Controls.Add(Me.DateTimePickerFROM)
        Me.Panel1.Controls.Add(Me.CheckBoxFilterByDate)
        Me.Panel1.Controls.Add(Me.ButtonClear)
        Me.Panel1.Controls.Add(Me.ButtonSearch)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBoxSubject)
        Me.Panel1.Controls.Add(Me.TextBoxFromOffice)
        Me.Panel1.Controls.Add(Me.TextBoxLogNo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(11, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1110, 583)
        Me.Panel1.TabIndex = 7
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Font = New System.Drawing.Font("Cooper Black", 14.25!)
        Me.ButtonPrint.Location = New System.Drawing.Point(1002, 119)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(92, 38)
        Me.ButtonPrint.TabIndex = 28
        Me.ButtonPrint.Text = "PRINT"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'TextBoxShelfNo
        '
        Me.TextBoxShelfNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxShelfNo.Location = New System.Drawing.Point(127, 41)
        Me.TextBoxShelfNo.Name = "TextBoxShelfNo"
        Me.TextBoxShelfNo.Size = New System.Drawing.Size(198, 29)
        Me.TextBoxShelfNo.TabIndex = 27
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 28)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Shelf No.:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePickerTO
        '
        Me.DateTimePickerTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerTO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerTO.Location = New System.Drawing.Point(714, 40)
        Me.DateTimePickerTO.Name = "DateTimePickerTO"
        Me.DateTimePickerTO.Size = New System.Drawing.Size(238, 30)
        Me.DateTimePickerTO.TabIndex = 25
        '
        'LabelTO
        '
        Me.LabelTO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTO.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTO.Location = New System.Drawing.Point(647, 43)
        Me.LabelTO.Name = "LabelTO"
        Me.LabelTO.Size = New System.Drawing.Size(61, 25)
        Me.LabelTO.TabIndex = 24
        Me.LabelTO.Text = "TO:"
        Me.LabelTO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFROM
        '
        Me.LabelFROM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFROM.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFROM.Location = New System.Drawing.Point(335, 43)
        Me.LabelFROM.Name = "LabelFROM"
        Me.LabelFROM.Size = New System.Drawing.Size(61, 25)
        Me.LabelFROM.TabIndex = 23
        Me.LabelFROM.Text = "FROM:"
        Me.LabelFROM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePickerFROM
        '
        Me.DateTimePickerFROM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerFROM.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFROM.Location = New System.Drawing.Point(403, 40)
        Me.DateTimePickerFROM.Name = "DateTimePickerFROM"
        Me.DateTimePickerFROM.Size = New System.Drawing.Size(238, 30)
        Me.DateTimePickerFROM.TabIndex = 22
        '
        'CheckBoxFilterByDate
        '
        Me.CheckBoxFilterByDate.AutoSize = True
        Me.CheckBoxFilterByDate.BackColor = System.Drawing.Color.SteelBlue
        Me.CheckBoxFilterByDate.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxFilterByDate.Location = New System.Drawing.Point(4, 4)
        Me.CheckBoxFilterByDate.Name = "CheckBoxFilterByDate"
        Me.CheckBoxFilterByDate.Size = New System.Drawing.Size(165, 26)
        Me.CheckBoxFilterByDate.TabIndex = 21
        Me.CheckBoxFilterByDate.Text = "Filter by Date"
        Me.CheckBoxFilterByDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxFilterByDate.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClear.Location = New System.Drawing.Point(1002, 77)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(92, 38)
        Me.ButtonClear.TabIndex = 15
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearch.Location = New System.Drawing.Point(1002, 36)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(92, 38)
        Me.ButtonSearch.TabIndex = 14
        Me.ButtonSearch.Text = "Search"
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(411, 560)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(315, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Double Click on Item to view full details"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ID, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader1})
        Me.ListView1.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(13, 160)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1081, 395)
        Me.ListView1.TabIndex = 4
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ID
        '
        Me.ID.Text = "ID"
        Me.ID.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Log No"
        Me.ColumnHeader6.Width = 131
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Docu Title / Originating Office"
        Me.ColumnHeader7.Width = 255
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Subject"
        Me.ColumnHeader8.Width = 370
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date / Time Received"
        Me.ColumnHeader9.Width = 216
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Shelf No"
        Me.ColumnHeader10.Width = 105
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Remarks"
        Me.ColumnHeader1.Width = 335
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1110, 33)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Archiving Details"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSubject.Location = New System.Drawing.Point(126, 121)
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(870, 29)
        Me.TextBoxSubject.TabIndex = 3
        '
        'TextBoxFromOffice
        '
        Me.TextBoxFromOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFromOffice.Location = New System.Drawing.Point(580, 80)
        Me.TextBoxFromOffice.Name = "TextBoxFromOffice"
        Me.TextBoxFromOffice.Size = New System.Drawing.Size(416, 29)
        Me.TextBoxFromOffice.TabIndex = 2
        '
        'TextBoxLogNo
        '
        Me.TextBoxLogNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLogNo.Location = New System.Drawing.Point(127, 81)
        Me.TextBoxLogNo.Name = "TextBoxLogNo"
        Me.TextBoxLogNo.Size = New System.Drawing.Size(198, 29)
        Me.TextBoxLogNo.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 29)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Subject:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 28)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Log No.:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(328, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 28)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Docu Title / Originating Office:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.TextBoxInternalRemarks)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TextBoxShelf)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.LabelDateTime)
        Me.Panel2.Controls.Add(Me.ButtonCancel)
        Me.Panel2.Controls.Add(Me.ButtonSave)
        Me.Panel2.Controls.Add(Me.LabelSubject)
        Me.Panel2.Controls.Add(Me.LabelLogNo)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.LabelDocumentTitle)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Location = New System.Drawing.Point(11, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1110, 583)
        Me.Panel2.TabIndex = 17
        '
        'TextBoxInternalRemarks
        '
        Me.TextBoxInternalRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInternalRemarks.ForeColor = System.Drawing.Color.Red
        Me.TextBoxInternalRemarks.Location = New System.Drawing.Point(793, 483)
        Me.TextBoxInternalRemarks.Multiline = True
        Me.TextBoxInternalRemarks.Name = "TextBoxInternalRemarks"
        Me.TextBoxInternalRemarks.Size = New System.Drawing.Size(301, 89)
        Me.TextBoxInternalRemarks.TabIndex = 83
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(699, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 27)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "Shelf No.:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxShelf
        '
        Me.TextBoxShelf.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxShelf.Location = New System.Drawing.Point(813, 65)
        Me.TextBoxShelf.Name = "TextBoxShelf"
        Me.TextBoxShelf.Size = New System.Drawing.Size(281, 29)
        Me.TextBoxShelf.TabIndex = 81
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Harabara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(1078, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 26)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelDateTime
        '
        Me.LabelDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDateTime.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDateTime.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTime.Location = New System.Drawing.Point(2, 563)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(259, 18)
        Me.LabelDateTime.TabIndex = 72
        Me.LabelDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(566, 525)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(121, 46)
        Me.ButtonCancel.TabIndex = 29
        Me.ButtonCancel.Text = "CANCEL"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(417, 525)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(121, 46)
        Me.ButtonSave.TabIndex = 28
        Me.ButtonSave.Text = "UPDATE"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'LabelSubject
        '
        Me.LabelSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSubject.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubject.Location = New System.Drawing.Point(13, 267)
        Me.LabelSubject.Name = "LabelSubject"
        Me.LabelSubject.Size = New System.Drawing.Size(1081, 191)
        Me.LabelSubject.TabIndex = 18
        '
        'LabelLogNo
        '
        Me.LabelLogNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLogNo.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogNo.Location = New System.Drawing.Point(126, 69)
        Me.LabelLogNo.Name = "LabelLogNo"
        Me.LabelLogNo.Size = New System.Drawing.Size(262, 27)
        Me.LabelLogNo.TabIndex = 16
        Me.LabelLogNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 42)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Subject:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 27)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Log No.:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.SteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1110, 33)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "COMMUNICATION ARCHIVING DETAILS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDocumentTitle
        '
        Me.LabelDocumentTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDocumentTitle.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDocumentTitle.Location = New System.Drawing.Point(13, 138)
        Me.LabelDocumentTitle.Name = "LabelDocumentTitle"
        Me.LabelDocumentTitle.Size = New System.Drawing.Size(1081, 87)
        Me.LabelDocumentTitle.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(375, 36)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Document Title / Origination Office "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(791, 458)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 29)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "Internal Remarks:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ArchivingDetails
        '
        Me.AcceptButton = Me.ButtonSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 606)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "ArchivingDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArchivingDetails"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFromOffice As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLogNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTO As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelTO As System.Windows.Forms.Label
    Friend WithEvents LabelFROM As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerFROM As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxFilterByDate As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxShelfNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxShelf As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents LabelSubject As System.Windows.Forms.Label
    Friend WithEvents LabelDocumentTitle As System.Windows.Forms.Label
    Friend WithEvents LabelLogNo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBoxInternalRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
End Namespace
