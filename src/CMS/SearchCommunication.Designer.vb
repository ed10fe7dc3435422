Namespace CMS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchCommunication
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
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.DateTimePickerTO = New System.Windows.Forms.DateTimePicker()
        Me.LabelTO = New System.Windows.Forms.Label()
        Me.LabelFROM = New System.Windows.Forms.Label()
        Me.DateTimePickerFROM = New System.Windows.Forms.DateTimePicker()
        Me.CheckBoxFilterByDate = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.TextBoxFromOffice = New System.Windows.Forms.TextBox()
        Me.TextBoxLogNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelDateTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.ButtonPrint)
        Me.Panel1.Controls.Add(Me.ButtonCancel)
        Me.Panel1.Controls.Add(Me.ButtonClear)
        Me.Panel1.Controls.Add(Me.DateTimePickerTO)
        Me.Panel1.Controls.Add(Me.LabelTO)
        Me.Panel1.Controls.Add(Me.LabelFROM)
        Me.Panel1.Controls.Add(Me.DateTimePickerFROM)
        Me.Panel1.Controls.Add(Me.CheckBoxFilterByDate)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBoxSubject)
        Me.Panel1.Controls.Add(Me.TextBoxFromOffice)
        Me.Panel1.Controls.Add(Me.TextBoxLogNo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LabelDateTime)
        Me.Panel1.Location = New System.Drawing.Point(11, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1110, 246)
        Me.Panel1.TabIndex = 7
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Font = New System.Drawing.Font("Cooper Black", 14.25!)
        Me.ButtonPrint.Location = New System.Drawing.Point(428, 180)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(121, 40)
        Me.ButtonPrint.TabIndex = 4
        Me.ButtonPrint.Text = "PRINT"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("Cooper Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(577, 180)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(121, 40)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "CANCEL"
        Me.ButtonCancel.UseVisualStyleBackColor = True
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
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1110, 33)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "SEARCH EXTERNAL COMMUNICATION"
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
        Me.Label2.Text = "Originating Office:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDateTime
        '
        Me.LabelDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDateTime.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDateTime.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTime.Location = New System.Drawing.Point(2, 226)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(259, 18)
        Me.LabelDateTime.TabIndex = 72
        Me.LabelDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'SearchCommunication
        '
        Me.AcceptButton = Me.ButtonPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 269)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "SearchCommunication"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search External Communication"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerTO As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelTO As System.Windows.Forms.Label
    Friend WithEvents LabelFROM As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerFROM As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxFilterByDate As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFromOffice As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLogNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
