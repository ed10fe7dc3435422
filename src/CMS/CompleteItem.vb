' Records the receipt of an external communication by setting rows of table_documentdestinationlog
' to COMPLETED, with a received date, time, receiver and messenger. SaveTransaction has two paths,
' chosen by LabelRoute: a bulk path over the offices listed in
' CMSAdministrator.ListViewSelectedOffice, and a single path for the office named in the label.
' CheckItemsInDestLog fills the inputs back from a saved row. Both share the module-level
' CONNECTION, comm, Query and Reader, and reopen the connection before each command. Load gives
' the pickers the same text formats that are written and parsed.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class CompleteItem
    Public Sub SaveTransaction()
        ' The label text also picks the mode: the exact text "Receive All Items" selects the bulk
        ' path, and any other text is treated as one office destination.
        If LabelRoute.Text = "Receive All Items" Then
            ' Both names are required before confirmation is asked; an empty field shows a message
            ' and gets focus, and nothing is written.
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
            Else
                If TextBoxMessenger.Text = "" Then
                    MessageBox.Show("Please specify Name of Messenger")
                    TextBoxMessenger.Focus()
                Else

                    Dim ChangeRouteStatus As DialogResult = MessageBox.Show("Mark All item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If ChangeRouteStatus = Windows.Forms.DialogResult.Yes Then

                        ' Each row's second column, SubItems(1), holds the office destination;
                        ' every office in the loop uses the same log number from LabelLogNo.
                        For Each item As ListViewItem In CMSAdministrator.ListViewSelectedOffice.Items
                            ' Closing and reopening the shared connection releases the reader left
                            ' open by the previous iteration's check, so the next command can run
                            ' on it.
                            CONNECTION.Close()
                            CONNECTION.Open()
                            Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @office AND LogNo = @logno AND LogName = 'EXTERNALLogNo' AND Status = 'COMPLETED'"
                            comm = New MySqlCommand(Query, CONNECTION)
                            comm.Parameters.AddWithValue("@office", item.SubItems(1).Text)
                            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                            Reader = comm.ExecuteReader
                            ' An office already COMPLETED for this log is skipped, which keeps its
                            ' first receive date and names; only offices that are not yet
                            ' completed are updated.
                            If Reader.HasRows Then

                            Else
                                CONNECTION.Close()
                                CONNECTION.Open()
                                ' LIKE with the plain log number text matches like equality unless
                                ' the text holds % or _ wildcards.
                                Query = "Update table_documentdestinationlog SET Status = 'COMPLETED', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @nameofmessenger WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' AND OfficeDestination = @officedes"
                                comm = New MySqlCommand(Query, CONNECTION)
                                ' The date is stored as MM/dd/yyyy text and the time as 12-hour
                                ' hh:mm with AM/PM, the same patterns that Load sets and
                                ' CheckItemsInDestLog parses.
                                comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                                comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                                comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                                comm.Parameters.AddWithValue("@nameofmessenger", TextBoxMessenger.Text)
                                comm.Parameters.AddWithValue("@officedes", item.SubItems(1).Text)
                                comm.ExecuteNonQuery()
                            End If

                        Next
                        ' This message appears even when every office was skipped as already
                        ' completed.
                        MessageBox.Show("Communication marked all as COMPLETED")
                        TextBoxNameOfReceiver.Clear()
                        TextBoxMessenger.Clear()
                        ' Closing raises FormClosed, which clears the boxes again; the
                        ' administrator's route list is refreshed afterwards so it shows the new
                        ' statuses.
                        Me.Close()
                        CMSAdministrator.DisplayDocuRoute()

                    End If

                End If
            End If

        Else
            If TextBoxNameOfReceiver.Text = "" Then
                MessageBox.Show("Please specify Name of Receiver")
                TextBoxNameOfReceiver.Focus()
            Else
                If TextBoxMessenger.Text = "" Then
                    MessageBox.Show("Please specify Name of Messenger")
                    TextBoxMessenger.Focus()
                Else
                    Dim ChangeRouteStatus As DialogResult = MessageBox.Show("Mark item as received?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If ChangeRouteStatus = Windows.Forms.DialogResult.Yes Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        ' Unlike the bulk path, this update does not check the current status, so
                        ' saving again overwrites an earlier completion for that office.
                        Query = "Update table_documentdestinationlog SET Status = 'COMPLETED', DateReceived = @datereceived, TimeReceived = @timereceived, NameOfReceiver = @nameofreceiver, NameOfMessenger = @messenger WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND LogName = 'EXTERNALLogNo'"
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
                        CMSAdministrator.DisplayDocuRoute()
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Finds rows whose log number and destination match the labels; when several rows match, the
    ''' last row read wins. When no row matches, the inputs stay as they are.
    ''' </summary>
    Public Sub CheckItemsInDestLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @route AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@route", LabelRoute.Text)
        Reader = comm.ExecuteReader
        If Reader.HasRows Then
            While Reader.Read
                TextBoxNameOfReceiver.Text = CStr(Reader("NameOfReceiver"))
                TextBoxMessenger.Text = CStr(Reader("NameOfMessenger"))
                ' DateReceived must be text in MM/dd/yyyy form, as SaveTransaction writes it, for
                ' ParseExact to accept it.
                DateTimePickerReceivedDate.Value = DateTime.ParseExact(CStr(Reader("DateReceived")), "MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                ' The stored hh:mm tt string is assigned through Text and read by the picker's
                ' custom format.
                TimeInput.Text = CStr(Reader("TimeReceived"))
            End While
        End If
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The boxes are cleared on every close, Cancel included, so the next opening starts empty
    ''' unless CheckItemsInDestLog refills them.
    ''' </summary>
    Private Sub CompleteItem_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        TextBoxNameOfReceiver.Clear()
        TextBoxMessenger.Clear()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    ''' <summary>
    ''' The custom formats make the pickers show the same patterns under which values are saved.
    ''' </summary>
    Private Sub CompleteItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom
        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
    End Sub
End Class
End Namespace
