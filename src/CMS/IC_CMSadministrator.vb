' Lists internal documents still marked SENT, lets the user filter them, and completes a chosen
' document once none of its routed offices is still Pending. ListView1 on Panel1 holds the
' document list. Double-clicking a row fills the labels, loads that log's routing rows from
' table_documentdestinationlog into ListViewSelectedOffice, and switches to Panel2. Every query
' shares CONNECTION, comm, Query and Reader, and closes and reopens the connection first, so a
' reader left open by the previous query does not block the next one. Timer() arms Timer2, and
' each expiry reloads the list and re-arms it.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class IC_CMSadministrator

    ''' <summary>
    ''' Holds the ID of the document row picked in Transfertxt, taken from the first column of the
    ''' selected item.
    ''' </summary>
    Dim ItemID As String
    ''' <summary>
    ''' Sets the deadline to now plus CountDownFrom and ticks Timer2 every 10 ms, and Timer2_Tick
    ''' acts only once that deadline passes.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = Date.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Dim TargetDT As Date

    Sub DisplayAllStep3Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        ' Only SENT rows under the internal log name are listed, so a document tagged COMPLETED
        ' drops out on the next reload.
        Query = "SELECT * FROM table_receivedinternaldocu WHERE Status = 'SENT' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            ' Column order is ID, LogNo, DocuTitle, DocuSubject, date plus time, remarks.
            ' Transfertxt reads SubItems(1) to (4) by position, so this order must stay. Appending
            ' "" turns a DBNull field into an empty string.
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuTitle") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        Loop
    End Sub
    Sub SearchStep3Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE LogNo LIKE @logno AND DocuTitle LIKE @docutitle AND DocuSubject LIKE @docusubject AND Status = 'SENT' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' Each box is a prefix match: "AB" becomes "AB%" and matches "AB123". An empty box becomes
        ' "%", which still skips rows whose column is NULL, so an empty search can show fewer rows
        ' than DisplayAllStep3Items.
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@docutitle", TextBoxDocuTitle.Text & "%")
        comm.Parameters.AddWithValue("@docusubject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        Do While Reader.Read
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuTitle") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        Loop
    End Sub

    Sub Transfertxt()
        ' Needs at least one selected item, or indexing SelectedItems(0) throws.
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelDocumentTitle.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems(0).SubItems(4).Text

        ' Must come after LabelLogNo is set, because DisplayDocuRoute filters on that label.
        Call DisplayDocuRoute()

        Panel1.Hide()
        Panel2.Show()

    End Sub

    Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' No wildcard is added, so LIKE acts as an exact match unless the log number itself
        ' contains % or _.
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            With ListViewSelectedOffice.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("OfficeDestination") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("NameOfReceiver") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("NameOfMessenger") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("Status") & ""))
            End With
        Loop
    End Sub

    Sub SaveButton_TagComplete()

        ' Queries the database once per listed office for a Pending row instead of reading the
        ' displayed Status column. The first hit aborts before any change is made.
        For Each ListViewItem As ListViewItem In ListViewSelectedOffice.Items
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @officedes AND Status = 'Pending' AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@officedes", ListViewItem.SubItems(1).Text)
            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as sent")
                Exit Sub
            End If
        Next

        ' Reached only when no listed office is Pending, and nothing is written unless the user
        ' answers Yes.
        Dim answer As DialogResult = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS COMPLETED?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If answer = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' Updates every internal row carrying this log number and stores the typed remarks
            ' with the COMPLETED status.
            Query = "Update table_receivedinternaldocu SET InternalRemarks = @intremarks, Status = 'COMPLETED' WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)

            comm.ExecuteNonQuery()
            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS COMPLETE")

            ' The three writes run as separate commands with no transaction, so an exception in a
            ' later one leaves the earlier ones applied.
            Call SaveToTable_docuLog()
            Call TagCompleteDocuDest()

            ListViewSelectedOffice.Items.Clear()

            'Back to orignal form
            Call DisplayAllStep3Items()
            Panel1.Show()
            Panel2.Hide()

        End If
    End Sub

    Sub TagCompleteDocuDest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "Update table_documentdestinationlog SET Status = 'COMPLETED' WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.ExecuteNonQuery()
    End Sub

    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        ' Status and LogName are fixed. ReceivedBy comes from MainMenu's welcome label, and
        ' TimeStamp is the clock label's text, not a database time.
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'COMPLETED', @intremarks, 'INTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        ' The log number is trimmed here but not in the updates, so stray spaces would make the
        ' log row differ from the updated rows.
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    Private Sub IC_CMSadministrator_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        ' The form always opens on the list panel with all SENT documents loaded.
        DisplayAllStep3Items()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        Call SaveButton_TagComplete()
    End Sub

    Private Sub ButtonSearch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSearch.Click
        Call SearchStep3Items()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the clock label that SaveToTable_docuLog saves, so stored timestamps are
        ' accurate only to the minute of the last tick.
        LabelDateTime.Text = Date.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ListView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListView1.DoubleClick
        Call Transfertxt()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Returns from the detail panel, clears the filters and reloads the full list.
        Panel1.Show()
        Panel2.Hide()

        TextBoxLogNo.Clear()
        TextBoxDocuTitle.Clear()
        TextBoxSubject.Clear()
        Call DisplayAllStep3Items()
    End Sub

    Private Sub IC_CMSadministrator_FormClosed(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        ' Recounts the main menu's item totals so they reflect any completions made here.
        MainMenu.IC_CountDisseItems()
        MainMenu.IC_CountCMSItems()
        MainMenu.IC_CountArchivingItems()
    End Sub

    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxDocuTitle.Clear()
        TextBoxSubject.Clear()
        ' Empties the list without reloading it. The next search, Button1 or timer expiry refills
        ' it.
        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Runs every 10 ms but does nothing until the 60-second deadline has passed.
        If TargetDT.Subtract(Date.Now).TotalMilliseconds <= 0 Then
            'Time have ran out
            Timer2.Stop()

            ' Repeats the search while any filter box has text, so an automatic refresh keeps the
            ' user's filter.
            If TextBoxLogNo.Text <> "" OrElse TextBoxDocuTitle.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                Call SearchStep3Items()
            Else
                Call DisplayAllStep3Items()
            End If

            ' Timer() sets a fresh deadline 60 seconds ahead and restarts Timer2, so the refresh
            ' repeats indefinitely.
            Timer2.Enabled = True
            Timer()
        Else
        End If
    End Sub

    Sub ReceiveItemTransferTxt()
        ' Fills ICCompleteItem's labels from the open log. The document title goes into its
        ' LabelOriginationOffice.
        With ICCompleteItem
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelOriginationOffice.Text = LabelDocumentTitle.Text
            .LabelSubject.Text = LabelSubject.Text
            ' Takes the office from the selected routing row, so a routing row must be selected.
            .LabelRoute.Text = ListViewSelectedOffice.SelectedItems(0).SubItems(1).Text
        End With
        ' Opens modally, so this form waits until ICCompleteItem closes.
        ICCompleteItem.ShowDialog()
    End Sub

    Sub ReceiveAllItemTransferTxt()
        With ICCompleteItem
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelOriginationOffice.Text = LabelDocumentTitle.Text
            .LabelSubject.Text = LabelSubject.Text
            ' Puts a fixed marker text in place of an office name to indicate every route.
            .LabelRoute.Text = "Receive All Items"
        End With
        ICCompleteItem.ShowDialog()
    End Sub

    Private Sub ButtonReceiveAll_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReceiveAll.Click
        Call ReceiveAllItemTransferTxt()
    End Sub

    Private Sub ListViewSelectedOffice_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListViewSelectedOffice.DoubleClick
        Call ReceiveItemTransferTxt()
    End Sub

End Class
End Namespace
