' Records who received an item, who delivered it, and when, in table_documentdestinationlog rows
' whose LogName is 'EXTERNALLogNo' and whose log number is the one in LabelLogNo. On load, the
' form sets up its date and time pickers and prefills the fields from a row already marked SENT
' for the route in LabelRoute. Saving updates either that one route's row or, when LabelRoute
' reads "Receive All Items", every office in the Disseminations form's ListViewSelectedOffice. All
' database work reuses the shared CONNECTION, Query, comm and Reader, closing and reopening the
' connection before each command.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class ItemReceived

    ''' <summary>
    ''' Both branches check in the same order: receiver name first, then messenger, then a Yes/No
    ''' confirmation. An empty field stops the save and moves focus to that box.
    ''' </summary>
    Sub SaveTransaction()
        If LabelRoute.Text = "Receive All Items" Then
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
            ElseIf TextBoxMessenger.Text = "" Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
            Else
                Dim dialog As DialogResult
                dialog = MessageBox.Show("Mark All item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If dialog = DialogResult.Yes Then
                    ' The second column of each list row holds the office name, which is matched
                    ' against OfficeDestination.
                    For Each li As ListViewItem In Disseminations.ListViewSelectedOffice.Items
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @office AND LogNo = @logno AND LogName = 'EXTERNALLogNo' AND Status = 'SENT'"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@office", li.SubItems(1).Text)
                        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                        Reader = comm.ExecuteReader
                        ' An office whose row is already SENT is skipped, so its recorded
                        ' receiver, date and time are kept; only the other offices are updated.
                        If Reader.HasRows Then
                        Else
                            CONNECTION.Close()
                            CONNECTION.Open()
                            Query = "Update table_documentdestinationlog SET Status = 'SENT', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @nameofmessenger WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' AND OfficeDestination = @officedes"
                            comm = New MySqlCommand(Query, CONNECTION)
                            ' Date and time are stored as text in the same patterns the pickers
                            ' show, so a time of 14:30 is written as "02:30 PM".
                            ' CheckItemsInDestLog parses the date back with the same "MM/dd/yyyy"
                            ' pattern.
                            comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                            comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                            comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                            comm.Parameters.AddWithValue("@nameofmessenger", TextBoxMessenger.Text)
                            comm.Parameters.AddWithValue("@officedes", li.SubItems(1).Text)
                            comm.ExecuteNonQuery()
                        End If
                    Next
                    MessageBox.Show("Communication marked all as SENT")
                    TextBoxNameOfReceiver.Clear()
                    TextBoxMessenger.Clear()
                    Me.Close()
                    ' The parent list is redisplayed after this form closes so it shows the new
                    ' statuses.
                    Disseminations.DisplayDocuRoute()
                End If
            End If
        Else
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
            ElseIf TextBoxMessenger.Text = "" Then
                MessageBox.Show("Please specify Name of Messenger")
                TextBoxMessenger.Focus()
            Else
                Dim dialog As DialogResult
                dialog = MessageBox.Show("Mark item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If dialog = DialogResult.Yes Then
                    CONNECTION.Close()
                    CONNECTION.Open()
                    ' In this branch the route label's text is itself the office matched against
                    ' OfficeDestination, so only that route's row changes.
                    Query = "Update table_documentdestinationlog SET Status = 'SENT', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @nameofmessenger WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND LogName = 'EXTERNALLogNo'"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                    comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                    comm.Parameters.AddWithValue("@nameofmessenger", TextBoxMessenger.Text)
                    comm.Parameters.AddWithValue("@route", LabelRoute.Text)
                    comm.ExecuteNonQuery()
                    MessageBox.Show("Communication for " & LabelRoute.Text & " marked as SENT")
                    TextBoxNameOfReceiver.Clear()
                    TextBoxMessenger.Clear()
                    Me.Close()
                    Disseminations.DisplayDocuRoute()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the inputs from a matching SENT row. If several rows match, the loop leaves the last
    ''' row's values; if none match, the fields keep their current contents.
    ''' </summary>
    Sub CheckItemsInDestLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND Status = 'SENT' AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@route", LabelRoute.Text)
        Reader = comm.ExecuteReader
        If Reader.HasRows Then
            While Reader.Read
                TextBoxNameOfReceiver.Text = Reader.Item("NameOfReceiver")
                TextBoxMessenger.Text = Reader.Item("NameOfMessenger")
                ' ParseExact throws if the stored DateReceived text is not exactly in the
                ' "MM/dd/yyyy" form that SaveTransaction writes.
                DateTimePickerReceivedDate.Value = DateTime.ParseExact(CStr(Reader.Item("DateReceived")), "MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                TimeInput.Text = Reader.Item("TimeReceived")
            End While
        End If
    End Sub

    ''' <summary>
    ''' The picker formats are set before CheckItemsInDestLog runs, so prefilled values display in
    ''' the same patterns that saving writes.
    ''' </summary>
    Private Sub ItemReceived_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Time and Date
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom
        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
        TimeInput.ShowUpDown = True
        CheckItemsInDestLog()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    ''' <summary>
    ''' Clearing here leaves the text boxes empty if this same form instance is shown again.
    ''' </summary>
    Private Sub ItemReceived_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        TextBoxNameOfReceiver.Clear()
        TextBoxMessenger.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
