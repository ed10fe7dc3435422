' Records who received an internal document and who delivered it. It stamps rows of
' table_documentdestinationlog for the current log number with Status 'SENT', a received date and
' time, and the receiver and messenger names. On load, the form formats its date and time pickers,
' and then CheckItemsInDestLog refills the fields from any row already marked SENT for LabelLogNo
' and LabelRoute. Save runs SaveTransaction, which updates either the one office named in
' LabelRoute or every office listed on the InternalDoc_Dissemination form. Every query goes
' through the shared ConnString connection, command and reader, which is closed and reopened
' before each statement.
Namespace CMS
Public Class Received_Coms
    Public Sub SaveTransaction()
        ' The literal "Receive All Items" in LabelRoute selects the bulk branch; any other text is
        ' treated as a single office destination.
        If LabelRoute.Text = "Receive All Items" Then
            ' Both names are required, and an empty receiver stops the save before the
            ' confirmation prompt and returns focus to the box.
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
                Exit Sub
            End If

            If TextBoxMessenger.Text = "" Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
                Exit Sub
            End If

            Dim answer As DialogResult
            answer = MessageBox.Show("Mark all item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If answer = Windows.Forms.DialogResult.Yes Then

                ' The second column of each item (SubItems(1)) holds the office name; with three
                ' offices of which one is already SENT, only the other two rows are updated, so
                ' earlier receiver, messenger and time values are kept.
                For Each item As ListViewItem In InternalDoc_Dissemination.ListViewSelectedOffice.Items
                    ' Reopening the shared connection drops any reader left open on it from the
                    ' previous iteration, so the next command can run.
                    ConnString.CONNECTION.Close()
                    ConnString.CONNECTION.Open()
                    ConnString.Query = ("SELECT * FROM table_documentdestinationlog WHERE OfficeDestination LIKE @officedes AND LogNo = @logno AND LogName = 'INTERNALLogNo' AND Status = 'SENT'")
                    ConnString.comm = New MySql.Data.MySqlClient.MySqlCommand(ConnString.Query, ConnString.CONNECTION)
                    ConnString.comm.Parameters.AddWithValue("@officedes", item.SubItems(1).Text)
                    ConnString.comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    ConnString.Reader = ConnString.comm.ExecuteReader()
                    If ConnString.Reader.HasRows Then
                        'already received
                    Else
                        ConnString.CONNECTION.Close()
                        ConnString.CONNECTION.Open()
                        ConnString.Query = ("Update table_documentdestinationlog SET Status = 'SENT', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @receiver, NameOfMessenger = @messenger WHERE LogNo LIKE @logno AND OfficeDestination LIKE @office AND LogName = 'INTERNALLogNo'")
                        ConnString.comm = New MySql.Data.MySqlClient.MySqlCommand(ConnString.Query, ConnString.CONNECTION)
                        ' Date and time are stored as text in the patterns MM/dd/yyyy and hh:mm
                        ' tt; CheckItemsInDestLog parses the date back with the same pattern, so
                        ' both places must change together.
                        ConnString.comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                        ConnString.comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                        ConnString.comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                        ConnString.comm.Parameters.AddWithValue("@receiver", TextBoxNameOfReceiver.Text)
                        ConnString.comm.Parameters.AddWithValue("@messenger", TextBoxMessenger.Text)
                        ConnString.comm.Parameters.AddWithValue("@office", item.SubItems(1).Text)
                        ConnString.comm.ExecuteNonQuery()
                    End If
                Next

                ' The message is shown once after the loop, even when every office was already
                ' SENT and nothing was updated.
                MessageBox.Show("Communication for " & LabelRoute.Text & " marked as SENT")
                TextBoxNameOfReceiver.Clear()
                TextBoxMessenger.Clear()
                ' The route list on the dissemination form is refreshed after this dialog closes,
                ' and closing also runs Received_Coms_FormClosed.
                Me.Close()
                InternalDoc_Dissemination.DisplayDocuRoute()
            End If
        Else
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
                Exit Sub
            End If

            If TextBoxMessenger.Text = "" Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
                Exit Sub
            End If

            Dim answer As DialogResult

            answer = MessageBox.Show("Mark item as received?", "Message", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If answer = Windows.Forms.DialogResult.Yes Then

                ConnString.CONNECTION.Close()
                ConnString.CONNECTION.Open()

                ' This branch does no SENT check first, so saving again for the same route
                ' overwrites the receiver, messenger, date and time on the matching row.
                ConnString.Query = ("Update table_documentdestinationlog SET Status = 'SENT', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @receiver, NameOfMessenger = @messenger WHERE LogNo LIKE @logno AND OfficeDestination LIKE @officeroute AND LogName = 'INTERNALLogNo'")
                ConnString.comm = New MySql.Data.MySqlClient.MySqlCommand(ConnString.Query, ConnString.CONNECTION)
                ConnString.comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                ConnString.comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                ConnString.comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                ConnString.comm.Parameters.AddWithValue("@receiver", TextBoxNameOfReceiver.Text)
                ConnString.comm.Parameters.AddWithValue("@messenger", TextBoxMessenger.Text)
                ' The label text itself is the office name matched against OfficeDestination.
                ConnString.comm.Parameters.AddWithValue("@officeroute", LabelRoute.Text)
                ConnString.comm.ExecuteNonQuery()

                MessageBox.Show("Communication for " & LabelRoute.Text & " marked as SENT")
                TextBoxNameOfReceiver.Clear()
                TextBoxMessenger.Clear()
                Me.Close()
                InternalDoc_Dissemination.DisplayDocuRoute()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from an existing SENT row for the current log number and route, so reopening
    ''' an item shows what was recorded; with several matches the last row read wins, and with none
    ''' the fields keep their current values.
    ''' </summary>
    Public Sub CheckItemsInDestLog()
        'display in table DocumentDestinationLog
        ConnString.CONNECTION.Close()
        ConnString.CONNECTION.Open()

        ConnString.Query = ("SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND Status = 'SENT' AND LogName = 'INTERNALLogNo'")
        ConnString.comm = New MySql.Data.MySqlClient.MySqlCommand(ConnString.Query, ConnString.CONNECTION)
        ConnString.comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        ConnString.comm.Parameters.AddWithValue("@route", LabelRoute.Text)
        ConnString.Reader = ConnString.comm.ExecuteReader()
        If ConnString.Reader.HasRows Then
            While ConnString.Reader.Read()
                TextBoxNameOfReceiver.Text = ConnString.Reader("NameOfReceiver")
                TextBoxMessenger.Text = ConnString.Reader("NameOfMessenger")
                ' DateReceived must be text in exactly MM/dd/yyyy, because any other form makes
                ' ParseExact throw a FormatException.
                DateTimePickerReceivedDate.Value = DateTime.ParseExact(CStr(ConnString.Reader("DateReceived")), "MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                TimeInput.Text = ConnString.Reader("TimeReceived")
            End While
        End If
    End Sub
    ''' <summary>
    ''' The pickers get their formats before CheckItemsInDestLog runs, so loaded values display in
    ''' the same patterns that SaveTransaction writes.
    ''' </summary>
    Private Sub Received_Coms_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom

        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
        TimeInput.ShowUpDown = True

        CheckItemsInDestLog()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    ''' <summary>
    ''' Clearing here empties both names whichever way the form closes: after a save, through
    ''' Cancel, or from the window's close button.
    ''' </summary>
    Private Sub Received_Coms_FormClosed(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        TextBoxNameOfReceiver.Clear()
        TextBoxMessenger.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()

    End Sub
End Class
End Namespace
