' Records that an internal communication was received at its destination offices by updating rows
' in table_documentdestinationlog. The Save button runs SaveTransaction, which either completes
' every office listed on the administrator form or only the single office shown in LabelRoute.
' CheckItemsInDestLog fills the entry fields back from a saved row, and Load sets the date and
' time pickers to the same text patterns that are written to the database. Every query goes
' through the shared CONNECTION, comm, Query and Reader variables.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class ICCompleteItem
    ''' <summary>
    ''' The literal route text "Receive All Items" selects bulk mode; any other text is treated as
    ''' one office destination. Both paths need a receiver and a messenger name and a Yes answer; No
    ''' leaves the data unchanged and the form open.
    ''' </summary>
    Public Sub SaveTransaction()
        If (LabelRoute.Text = "Receive All Items") Then
            If (TextBoxNameOfReceiver.Text = "") Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
                Return
            End If
            If (TextBoxMessenger.Text = "") Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
                Return
            End If
            Dim answer As DialogResult
            answer = MessageBox.Show("Mark All item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If (answer = Windows.Forms.DialogResult.Yes) Then
                ' Each office name comes from the second column of the administrator's
                ' ListViewSelectedOffice. For example, with three offices listed and one already
                ' COMPLETED, only two rows are updated.
                For Each Item As ListViewItem In IC_CMSadministrator.ListViewSelectedOffice.Items
                    ' The connection is closed and reopened before every command in this file, so
                    ' each query starts on a freshly opened connection whatever an earlier step
                    ' left on it.
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @office AND LogNo = @logno AND LogName = 'INTERNALLogNo' AND Status = 'COMPLETED'"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@office", Item.SubItems(1).Text)
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    Reader = comm.ExecuteReader
                    ' The empty Then branch skips offices already COMPLETED, so their earlier
                    ' receiver, messenger, date and time are kept.
                    If Reader.HasRows Then
                    Else
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "Update table_documentdestinationlog SET Status = 'COMPLETED', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @nameofmessenger WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' AND OfficeDestination = @officedes"
                        comm = New MySqlCommand(Query, CONNECTION)
                        ' The date and time are stored as text in the MM/dd/yyyy and hh:mm tt
                        ' patterns, so 3 PM becomes "03:00 PM". CheckItemsInDestLog parses the
                        ' date back with the same pattern, so the two must change together.
                        comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                        comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                        comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                        comm.Parameters.AddWithValue("@nameofmessenger", TextBoxMessenger.Text)
                        comm.Parameters.AddWithValue("@officedes", Item.SubItems(1).Text)
                        comm.ExecuteNonQuery()
                    End If
                Next Item
                ' This message appears even when every office was skipped as already completed.
                MessageBox.Show("Communication marked all as COMPLETED")
                TextBoxNameOfReceiver.Clear()
                TextBoxMessenger.Clear()
                ' The administrator's route display is refreshed after this form closes so that it
                ' shows the new statuses.
                Me.Close()
                IC_CMSadministrator.DisplayDocuRoute()
            End If
        Else
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
                Return
            End If
            If (TextBoxMessenger.Text = "") Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
                Return
            End If
            Dim answer As DialogResult
            answer = MessageBox.Show("Mark item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If (answer = Windows.Forms.DialogResult.Yes) Then
                CONNECTION.Close()
                CONNECTION.Open()
                ' Unlike the bulk path, this overwrites the receipt details even if the row is
                ' already COMPLETED. The office is matched with LIKE against the route label text.
                Query = "Update table_documentdestinationlog SET Status = 'COMPLETED', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @messenger WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND LogName = 'INTERNALLogNo'"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                comm.Parameters.AddWithValue("@messenger", TextBoxMessenger.Text)
                comm.Parameters.AddWithValue("@route", LabelRoute.Text)
                comm.ExecuteNonQuery()
                MessageBox.Show("Communication for " + LabelRoute.Text + " marked as COMPLETED")
                TextBoxNameOfReceiver.Clear()
                TextBoxMessenger.Clear()
                Me.Close()
                IC_CMSadministrator.DisplayDocuRoute()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the entry fields from saved receipt details for this log number and route. No match
    ''' leaves them unchanged; with several matches the last row read wins. CStr throws if a column
    ''' is NULL.
    ''' </summary>
    Public Sub CheckItemsInDestLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@route", LabelRoute.Text)
        Reader = comm.ExecuteReader
        If Reader.HasRows Then
            While Reader.Read
                TextBoxNameOfReceiver.Text = CStr(Reader("NameOfReceiver"))
                TextBoxMessenger.Text = CStr(Reader("NameOfMessenger"))
                ' ParseExact throws if the stored date text does not follow MM/dd/yyyy exactly.
                DateTimePickerReceivedDate.Value = DateTime.ParseExact(CStr(Reader("DateReceived")), "MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                ' The time is assigned as raw text, so the picker has to accept the stored hh:mm
                ' tt string.
                TimeInput.Text = CStr(Reader("TimeReceived"))
            End While
        End If
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validation, confirmation and the database update all happen in SaveTransaction.
    ''' </summary>
    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    ''' <summary>
    ''' Clearing here means a reopened form starts empty unless CheckItemsInDestLog fills it again.
    ''' </summary>
    Private Sub ICCompleteItem_FormClosed(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        TextBoxNameOfReceiver.Clear()
        TextBoxMessenger.Clear()
    End Sub

    Private Sub ICCompleteItem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These picker formats match the patterns SaveTransaction writes, so what the user sees is
        ' what gets stored.
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom
        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
    End Sub
End Class
End Namespace
