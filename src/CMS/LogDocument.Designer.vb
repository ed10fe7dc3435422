Namespace CMS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogDocument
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBoxNameOfReceiver = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimeInput = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerReceivedDate = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.TextBoxTitle = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListViewSelectedOffice = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelDateTime = New System.Windows.Forms.Label()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.CheckBoxOthers = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxInternalRemarks = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ListViewListOfOffice = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelLogNo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.TextBoxNameOfReceiver)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TimeInput)
        Me.Panel2.Controls.Add(Me.DateTimePickerReceivedDate)
        Me.Panel2.Controls.Add(Me.TextBoxSubject)
        Me.Panel2.Controls.Add(Me.TextBoxTitle)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ListViewSelectedOffice)
        Me.Panel2.Controls.Add(Me.LabelDateTime)
        Me.Panel2.Controls.Add(Me.ButtonAdd)
        Me.Panel2.Controls.Add(Me.TextBoxOthers)
        Me.Panel2.Controls.Add(Me.CheckBoxOthers)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.ButtonCancel)
        Me.Panel2.Controls.Add(Me.ButtonSave)
        Me.Panel2.Controls.Add(Me.TextBoxInternalRemarks)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.ListViewListOfOffice)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.LabelLogNo)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(11, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1110, 583)
        Me.Panel2.TabIndex = 2
        '
        'TextBoxNameOfReceiver
        '
        Me.TextBoxNameOfReceiver.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.TextBoxNameOfReceiver.Location = New System.Drawing.Point(158, 463)
        Me.TextBoxNameOfReceiver.Name = "TextBoxNameOfReceiver"
        Me.TextBoxNameOfReceiver.Size = New System.Drawing.Size(454, 30)
        Me.TextBoxNameOfReceiver.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 465)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 27)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Received By:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimeInput
        '
        Me.TimeInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeInput.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimeInput.Location = New System.Drawing.Point(159, 530)
        Me.TimeInput.Name = "TimeInput"
        Me.TimeInput.Size = New System.Drawing.Size(153, 30)
        Me.TimeInput.TabIndex = 7
        '
        'DateTimePickerReceivedDate
        '
        Me.DateTimePickerReceivedDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerReceivedDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerReceivedDate.Location = New System.Drawing.Point(13, 530)
        Me.DateTimePickerReceivedDate.Name = "DateTimePickerReceivedDate"
        Me.DateTimePickerReceivedDate.Size = New System.Drawing.Size(140, 30)
        Me.DateTimePickerReceivedDate.TabIndex = 6
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.TextBoxSubject.Location = New System.Drawing.Point(126, 106)
        Me.TextBoxSubject.Multiline = True
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(968, 59)
        Me.TextBoxSubject.TabIndex = 2
        '
        'TextBoxTitle
        '
        Me.TextBoxTitle.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.TextBoxTitle.Location = New System.Drawing.Point(207, 70)
        Me.TextBoxTitle.Name = "TextBoxTitle"
        Me.TextBoxTitle.Size = New System.Drawing.Size(887, 30)
        Me.TextBoxTitle.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 29)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "DOCUMENT TITLE:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListViewSelectedOffice
        '
        Me.ListViewSelectedOffice.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListViewSelectedOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewSelectedOffice.FullRowSelect = True
        Me.ListViewSelectedOffice.Location = New System.Drawing.Point(577, 188)
        Me.ListViewSelectedOffice.Name = "ListViewSelectedOffice"
        Me.ListViewSelectedOffice.Size = New System.Drawing.Size(517, 202)
        Me.ListViewSelectedOffice.TabIndex = 34
        Me.ListViewSelectedOffice.UseCompatibleStateImageBehavior = False
        Me.ListViewSelectedOffice.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ID"
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ROUTE TO"
        Me.ColumnHeader9.Width = 529
        '
        'LabelDateTime
        '
        Me.LabelDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDateTime.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDateTime.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTime.Location = New System.Drawing.Point(1, 564)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(259, 18)
        Me.LabelDateTime.TabIndex = 72
        Me.LabelDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.ButtonAdd.Location = New System.Drawing.Point(484, 424)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(65, 30)
        Me.ButtonAdd.TabIndex = 4
        Me.ButtonAdd.Text = "ADD"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(13, 424)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(454, 30)
        Me.TextBoxOthers.TabIndex = 3
        '
        'CheckBoxOthers
        '
        Me.CheckBoxOthers.AutoSize = True
        Me.CheckBoxOthers.Font = New System.Drawing.Font("Lucida Sans", 14.25!)
        Me.CheckBoxOthers.Location = New System.Drawing.Point(13, 396)
        Me.CheckBoxOthers.Name = "CheckBoxOthers"
        Me.CheckBoxOthers.Size = New System.Drawing.Size(92, 26)
        Me.CheckBoxOthers.TabIndex = 35
        Me.CheckBoxOthers.Text = "Others"
        Me.CheckBoxOthers.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 500)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(247, 27)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Date / Time Received:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(577, 544)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(121, 34)
        Me.ButtonCancel.TabIndex = 10
        Me.ButtonCancel.Text = "CANCEL"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(428, 544)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(121, 34)
        Me.ButtonSave.TabIndex = 9
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxInternalRemarks
        '
        Me.TextBoxInternalRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInternalRemarks.ForeColor = System.Drawing.Color.Red
        Me.TextBoxInternalRemarks.Location = New System.Drawing.Point(793, 450)
        Me.TextBoxInternalRemarks.Multiline = True
        Me.TextBoxInternalRemarks.Name = "TextBoxInternalRemarks"
        Me.TextBoxInternalRemarks.Size = New System.Drawing.Size(301, 85)
        Me.TextBoxInternalRemarks.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 59)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Subject:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 27)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Log No.:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(791, 425)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 29)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Internal Remarks:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(730, 382)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(364, 35)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Double Click on Selected Room / Office to delete."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListViewListOfOffice
        '
        Me.ListViewListOfOffice.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListViewListOfOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewListOfOffice.FullRowSelect = True
        Me.ListViewListOfOffice.Location = New System.Drawing.Point(13, 188)
        Me.ListViewListOfOffice.Name = "ListViewListOfOffice"
        Me.ListViewListOfOffice.Size = New System.Drawing.Size(536, 202)
        Me.ListViewListOfOffice.TabIndex = 24
        Me.ListViewListOfOffice.UseCompatibleStateImageBehavior = False
        Me.ListViewListOfOffice.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ID"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Room / Office Name"
        Me.ColumnHeader7.Width = 531
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(435, 163)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(256, 29)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Select Office Destination"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Lucida Sans", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(404, 391)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(314, 29)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "DOUBLE CLICK TO SELECT DESTINATION"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelLogNo
        '
        Me.LabelLogNo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelLogNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLogNo.Font = New System.Drawing.Font("Lucida Sans", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogNo.Location = New System.Drawing.Point(126, 38)
        Me.LabelLogNo.Name = "LabelLogNo"
        Me.LabelLogNo.Size = New System.Drawing.Size(204, 27)
        Me.LabelLogNo.TabIndex = 16
        Me.LabelLogNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1110, 33)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "LOG COMMUNICATION"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'LogDocument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 606)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "LogDocument"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log Internal Communication"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListViewSelectedOffice As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxOthers As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxInternalRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ListViewListOfOffice As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelLogNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitle As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents TimeInput As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerReceivedDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNameOfReceiver As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
