Imports MySql.Data.MySqlClient
Namespace CMS
''' <summary>
''' Panel1 lists logged internal documents and Panel2 shows one document's routes. Only one panel is
''' shown at a time.
''' </summary>
Public Class InternalDoc_Dissemination

    ''' <summary>
    ''' Holds the ID column of the row Transfertxt last moved into Panel2.
    ''' </summary>
    Dim ItemID As String
    ''' <summary>
    ''' Sixty-second pause between automatic refreshes. Timer() adds it to the current time to get
    ''' TargetDT.
    ''' </summary>
    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Dim TargetDT As Date

    ''' <summary>
    ''' Arms the refresh: Timer2 ticks every 10 ms but reloads only after TargetDT, now plus sixty
    ''' seconds. Timer2_Tick calls this again after each reload.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = Date.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Lists records in status Logged, one row each: column 0 ID, 1 LogNo, 2 DocuTitle, 3
    ''' DocuSubject, 4 date and time received, 5 InternalRemarks. Transfertxt reads the columns by
    ''' these indexes.
    ''' </summary>
    Sub DisplayAllStep2Items()
        ListView1.Items.Clear()
        ' Closing and reopening gives each query the shared connection freshly opened, whatever
        ' state an earlier query left it in.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE Status = 'Logged' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            ' Appending "" turns a null field into an empty string, so a missing value shows as a
            ' blank cell.
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuTitle") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        Loop
    End Sub

    ''' <summary>
    ''' Same columns, narrowed by the search boxes. Each box gets a trailing %, so "IC-1" matches
    ''' "IC-1" and "IC-12" as a prefix. An empty box becomes "%", which matches any non-null value.
    ''' </summary>
    Sub SearchStep2Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE LogNo LIKE @logno AND DocuTitle LIKE @docutitle AND DocuSubject LIKE @docusubject AND Status = 'Logged' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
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

    ''' <summary>
    ''' Moves the double-clicked row into Panel2. SelectedItems(0) needs a selected row, and
    ''' LabelLogNo is set before DisplayDocuRoute because that query reads it.
    ''' </summary>
    Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelDocumentTitle.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems(0).SubItems(4).Text

        Call DisplayDocuRoute()

        Panel1.Hide()
        Panel2.Show()
    End Sub

    ''' <summary>
    ''' Received_Coms calls this after it saves, so the route statuses shown here are current.
    ''' </summary>
    Public Sub DisplayDocuRoute()
        ' Rows hold ID, office, date and time received, receiver, messenger and status.
        ' MarkedDocuAsSent reads the office from column 1, and ReceiveItemTransferTxt passes it to
        ' Received_Coms.
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' The label is used without %, so only routes whose log number matches it as written are
        ' listed.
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

    ''' <summary>
    ''' Tags the shown document SENT only when no listed route is still Pending. Each route's office
    ''' is checked with its own query, and the first Pending one stops everything with a message.
    ''' After Yes, the method updates the record, shows a confirmation, adds a SENT history row and
    ''' reloads the Logged list.
    ''' </summary>
    Sub MarkedDocuAsSent()
        For Each item As ListViewItem In ListViewSelectedOffice.Items
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @officed AND Status = 'Pending' AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@officed", item.SubItems(1).Text)
            Reader = comm.ExecuteReader
            ' HasRows alone decides; the matching rows themselves are not read.
            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as sent")
                Exit Sub
            End If
        Next

        ' Answering No leaves the database unchanged and Panel2 open.
        Dim dialg As DialogResult = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS SENT?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If dialg = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' Status SENT removes the record from DisplayAllStep2Items, which lists only Logged
            ' ones. The typed remarks replace InternalRemarks.
            Query = "Update table_receivedinternaldocu SET InternalRemarks = @intremarks, Status = 'SENT' WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()

            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS SENT")

            ' Runs only after the confirmation box is dismissed. The labels it reads still hold
            ' the shown document.
            Call SaveToTable_docuLog()

            ListViewSelectedOffice.Items.Clear()
            Call DisplayAllStep2Items()
            Panel1.Show()
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Appends a SENT history row: the user name from MainMenu's welcome label, the time
    ''' LabelDateTime held at Timer1's last tick, and the remarks.
    ''' </summary>
    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'SENT', @intremarks, 'INTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Opens Received_Coms modally for the route selected in ListViewSelectedOffice, passing the
    ''' log number, title, subject and that route's office. With no route selected, SelectedItems(0)
    ''' throws and the Catch shows the exception text instead of the dialog.
    ''' </summary>
    Sub ReceiveItemTransferTxt()
        Try
            With Received_Coms
                .LabelLogNo.Text = LabelLogNo.Text
                .LabelDocumentTitle.Text = LabelDocumentTitle.Text
                .LabelSubject.Text = LabelSubject.Text
                .LabelRoute.Text = ListViewSelectedOffice.SelectedItems(0).SubItems(1).Text
            End With
            Received_Coms.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens Received_Coms modally with the text "Receive All Items" in LabelRoute in place of a
    ''' single office.
    ''' </summary>
    Sub ReceiveAllItemTransferTxt()
        With Received_Coms
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelDocumentTitle.Text = LabelDocumentTitle.Text
            .LabelSubject.Text = LabelSubject.Text
            .LabelRoute.Text = "Receive All Items"
        End With
        Received_Coms.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts on the list panel and loads the Logged documents immediately rather than waiting for
    ''' the countdown.
    ''' </summary>
    Private Sub InternalDoc_Dissemination_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep2Items()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' This label becomes the TimeStamp of SENT history rows.
        LabelDateTime.Text = Date.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Zero or negative remaining time means the sixty seconds are up.
        If TargetDT.Subtract(Date.Now).TotalMilliseconds <= 0 Then
            Timer2.Stop()
            ' With text in any search box, the refresh repeats the search and keeps the filter.
            ' Otherwise the full list returns.
            If TextBoxLogNo.Text <> "" OrElse TextBoxDocuTitle.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                Call SearchStep2Items()
            Else
                Call DisplayAllStep2Items()
            End If
            Timer2.Enabled = True
            Timer()
        End If
    End Sub

    Private Sub ButtonSearch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSearch.Click
        Call SearchStep2Items()
    End Sub

    Private Sub ListView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListView1.DoubleClick
        Call Transfertxt()
    End Sub

    Private Sub ListViewSelectedOffice_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListViewSelectedOffice.DoubleClick
        Call ReceiveItemTransferTxt()
    End Sub

    Private Sub ButtonReceiveAll_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReceiveAll.Click
        Call ReceiveAllItemTransferTxt()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        Call MarkedDocuAsSent()
    End Sub

    ''' <summary>
    ''' The search boxes keep their text here. This reload shows all Logged documents, but the next
    ''' countdown refresh applies the filter again.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        Call DisplayAllStep2Items()
    End Sub

    ''' <summary>
    ''' Empties the list without reloading it. The next countdown refresh, with the boxes now empty,
    ''' fills it with all Logged documents.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxDocuTitle.Clear()
        TextBoxSubject.Clear()
        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Calls MainMenu's three count routines so they run again after any status changed on this
    ''' form.
    ''' </summary>
    Private Sub InternalDoc_Dissemination_FormClosed(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        MainMenu.IC_CountDisseItems()
        MainMenu.IC_CountCMSItems()
        MainMenu.IC_CountArchivingItems()
    End Sub

End Class
End Namespace
