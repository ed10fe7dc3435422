' Lists external log entries still marked Logged, lets the user edit one and then reprints its
' capsule. Load fills ListView1 with every such row in Panel1, and Search narrows it by prefix
' filters. A double-click reloads the chosen entry into the Panel2 fields, and Save writes them
' back and opens the report viewer. All queries run on the shared CONNECTION, Query, comm and
' Reader, so each method closes and reopens the connection before building its command.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class RePrintExternalCapsule
    Dim itemID, OfficeName As String

    Sub DisplayAllStep1Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        ' LIKE 'Logged' has no wildcard, so it acts as an exact match on Status. Rows appear in ID
        ' order.
        Query = "SELECT * FROM table_receivedocu WHERE Status LIKE 'Logged' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
                ' Date and time are joined into one column with a space, for example "03/14/2024
                ' 02:05 PM".
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        End While
    End Sub

    Sub SearchStep1Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        ' Each filter is a prefix match, so an empty box becomes "%" and matches any non-null
        ' value. A log number of "12" matches "12" and "123".
        Query = "SELECT * FROM table_receivedocu WHERE Status LIKE 'Logged' AND LogNo LIKE @LogNo AND FromOffice LIKE @FromOffice AND LetterSubject LIKE @LetterSubject AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@LogNo", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@FromOffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@LetterSubject", TextBoxSearchSubject.Text & "%")
        Reader = comm.ExecuteReader
        While Reader.Read
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        End While
    End Sub

    Sub TransferText()
        ' The first selected row is used; column 0 holds ID and column 1 holds LogNo, in the order
        ' the list is filled above.
        itemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE Status LIKE 'Logged' AND LogNo = @LogNo AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' The entry is reloaded by exact log number, not by ID; if several rows match, the last
        ' one in ID order fills the fields.
        comm.Parameters.AddWithValue("@LogNo", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            TextBoxFrom.Text = Reader.Item("FromOffice") & ""
            TextBoxSubject.Text = Reader.Item("LetterSubject") & ""
            TextBoxNameOfReceiver.Text = Reader.Item("NameOfReceiver") & ""
            DateTimePickerReceivedDate.Text = Reader.Item("DateReceived") & ""
            TimeInput.Text = Reader.Item("TimeReceived") & ""
            TextBoxInternalRemarks.Text = Reader.Item("InternalRemarks") & ""
            ' The panels switch only when a matching row is read, so Panel1 stays visible if none
            ' is found.
            Panel1.Hide() : Panel2.Show()
        End While
    End Sub

    Sub UpdateAndReprint()
        ' The checks run in order and stop at the first empty field, putting focus on it.
        If TextBoxFrom.Text = "" Then
            MessageBox.Show("Please specify Originating Office")
            TextBoxFrom.Focus()
            Exit Sub
        End If
        If TextBoxSubject.Text = "" Then
            MessageBox.Show("Please specify Subject of Received Document")
            TextBoxSubject.Focus()
            Exit Sub
        End If
        If TextBoxNameOfReceiver.Text = "" Then
            MessageBox.Show("Please specify Name of Receiver")
            TextBoxNameOfReceiver.Focus()
            Exit Sub
        End If

        Dim result1 As DialogResult = MessageBox.Show("Update and Reprint Document?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result1 = DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' Every row with this log number under EXTERNALLogNo is updated, whatever its Status.
            Query = "Update table_receivedocu Set FromOffice = @FromOffice, LetterSubject = @LetterSubject, DateReceived = @DateReceived, TimeReceived = @TimeReceived, NameOfReceiver = @NameOfReceiver, InternalRemarks = @InternalRemarks WHERE LogName = 'EXTERNALLogNo' AND LogNo = @LogNo"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@FromOffice", TextBoxFrom.Text)
            comm.Parameters.AddWithValue("@LetterSubject", TextBoxSubject.Text)
            ' The date and time are stored as text in these formats: 2:05 PM becomes "02:05 PM".
            ' TransferText reads them back through the pickers' Text.
            comm.Parameters.AddWithValue("@DateReceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
            comm.Parameters.AddWithValue("@TimeReceived", TimeInput.Value.ToString("hh:mm tt"))
            comm.Parameters.AddWithValue("@NameOfReceiver", TextBoxNameOfReceiver.Text)
            comm.Parameters.AddWithValue("@InternalRemarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@LogNo", LabelLogNo.Text)
            comm.ExecuteNonQuery()
            MessageBox.Show("Document Updated. Press OK to Print Capsule")
            ' The viewer is opened modally, so the fields are cleared only after it is closed.
            RePrintCapsuleRepViewer.ShowDialog()
            TextBoxSubject.Clear() : TextBoxFrom.Clear() : TextBoxExecAxn.Clear() : LabelLogNo.Text = "" : TextBoxNameOfReceiver.Clear()
        Else : MessageBox.Show("No Actions was made")
        End If

    End Sub

    Private Sub RePrintExternalCapsule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The custom format and spinner make TimeInput show only hours, minutes and AM/PM, in the
        ' same form that is saved.
        TimeInput.CustomFormat = "hh:mm tt" : TimeInput.Format = DateTimePickerFormat.Custom : TimeInput.ShowUpDown = True
        DisplayAllStep1Items() : Panel1.Show() : Panel2.Hide()
    End Sub

    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        SearchStep1Items()
    End Sub

    ''' <summary>
    ''' This handler is the only path into the edit panel.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        TransferText()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        UpdateAndReprint()
    End Sub
End Class
End Namespace
