Imports MySql.Data.MySqlClient
Namespace CMS
''' <summary>
''' Panel1 lists completed internal documents and Panel2 shows one document with its routes, where a
''' shelf number files it.
''' </summary>
Public Class IC_Archiving
    ''' <summary>
    ''' ItemID is set from the selected row's ID column. DateInPut and TimeInput are refreshed on
    ''' every Timer1 tick and written as the archive row's DateStamp and TimeStamp, so they stay
    ''' Nothing until Timer1 has ticked once.
    ''' </summary>
    Dim ItemID, DateInPut, TimeInput As String
    ''' <summary>
    ''' Sixty-second pause between automatic list refreshes. Timer() adds it to the current time to
    ''' get TargetDT, and Timer2_Tick compares against that.
    ''' </summary>
    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Dim TargetDT As DateTime

    ''' <summary>
    ''' Arms the refresh countdown. Timer2 ticks every 10 ms, but the list reloads only once
    ''' TargetDT (now plus sixty seconds) has passed. Timer2_Tick calls this again after each
    ''' reload, so the countdown restarts each time.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Fills ListView1 with one row per COMPLETED internal record: column 0 ID, 1 LogNo, 2
    ''' DocuTitle, 3 DocuSubject, 4 date and time received, 5 InternalRemarks. Transfertxt reads
    ''' these columns by index, so their order must stay in step with it.
    ''' </summary>
    Sub DisplayAllStep4Items()
        ListView1.Items.Clear()
        ' Closing and then reopening gives each query the shared connection freshly opened,
        ' whatever state an earlier query left it in.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE Status = 'COMPLETED' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            ' Appending "" turns a DBNull field into an empty string before Convert.ToString, so a
            ' null column shows as a blank cell.
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuTitle") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuSubject") & ""))
                ' Date and time come from two columns joined by one space. If one is null, the
                ' cell holds the other with a stray space.
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        End While
    End Sub

    ''' <summary>
    ''' Same columns as DisplayAllStep4Items, narrowed by the three search boxes. Each box gets a
    ''' trailing %, so it matches as a prefix: "IC-1" finds "IC-1" and "IC-10". An empty box becomes
    ''' "%", which matches any non-null value, so only filled boxes restrict the result.
    ''' </summary>
    Sub SearchStep4Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE LogNo LIKE @logno AND DocuTitle LIKE @docutitle AND DocuSubject LIKE @docusubject AND Status = 'COMPLETED' AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@docutitle", TextBoxDocuTitle.Text & "%")
        comm.Parameters.AddWithValue("@docusubject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        While Reader.Read
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuTitle") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DocuSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        End While
    End Sub

    ''' <summary>
    ''' Copies the double-clicked row into Panel2 and switches panels. SelectedItems(0) needs a
    ''' selected row. LabelLogNo must be set before DisplayDocuRoute, whose query reads it.
    ''' </summary>
    Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelDocumentTitle.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems(0).SubItems(4).Text
        ' Cleared so a shelf number typed for an earlier document is not filed with this one.
        TextBoxShelfNo.Clear()
        TextBoxShelfNo.Focus()
        DisplayDocuRoute()
        Panel1.Hide()
        Panel2.Show()
    End Sub

    ''' <summary>
    ''' Lists every route of the shown log number: ID, destination office, date and time received,
    ''' receiver, messenger and status. SaveButton_TagFILED reads the office of each route from
    ''' column 1.
    ''' </summary>
    Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' No % is added, so only routes whose log number matches the label as written are listed.
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            With ListViewSelectedOffice.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("OfficeDestination") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("NameOfReceiver") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("NameOfMessenger") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("Status") & ""))
            End With
        End While
    End Sub

    ''' <summary>
    ''' Once the checks pass and the user answers Yes, the steps run in a fixed order: the record is
    ''' updated, then a history row is added, the document is archived with its shelf number, and
    ''' its routes are marked FILED. Only then does the form reload the list and return to Panel1.
    ''' </summary>
    Sub SaveButton_TagFILED()
        ' Any route still marked SENT stops the filing before the shelf check or the confirmation.
        For Each item As ListViewItem In ListViewSelectedOffice.Items
            CONNECTION.Close()
            CONNECTION.Open()
            ' One query runs per listed route, matched on the log number and that route's office.
            ' The first route found with status SENT ends the method with nothing written.
            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @office AND Status = 'SENT' AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@office", item.SubItems(1).Text)
            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as COMPLETED")
                Exit Sub
            End If
        Next
        ' Only an empty string is refused. A shelf number made only of spaces passes and is stored
        ' as typed.
        If TextBoxShelfNo.Text = "" Then
            MessageBox.Show("Please specify Shelf No")
            Exit Sub
        End If
        ' Answering No leaves the database unchanged and Panel2 open, so the remarks and shelf
        ' number can still be edited.
        Dim Message As DialogResult = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS FILED?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If Message = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' The remarks typed now replace InternalRemarks. Status FILED takes the record out of
            ' DisplayAllStep4Items, which lists only COMPLETED ones.
            Query = "Update table_receivedinternaldocu SET InternalRemarks = @intremarks, Status = 'FILED' WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
            ' These three writes read Panel2's labels and boxes, so they must run before the
            ' reload and before TextBoxShelfNo.Clear below. SaveToArchive in particular needs the
            ' shelf number still in its box.
            SaveToTable_docuLog()
            SaveToArchive()
            TagFiledDocuDest()
            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS FILED")
            ListViewSelectedOffice.Items.Clear()
            ' Reloaded after the update, so the filed document no longer appears among the
            ' COMPLETED rows.
            DisplayAllStep4Items()
            Panel1.Show()
            Panel2.Hide()
            TextBoxShelfNo.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Sets every route row of the log number to FILED, whatever status it had before, so the
    ''' routes match the filed record.
    ''' </summary>
    Sub TagFiledDocuDest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "Update table_documentdestinationlog SET Status = 'FILED' WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Appends a FILED history row to table_doculog. It stores the user name from MainMenu's
    ''' welcome label, the time LabelDateTime held at Timer1's last tick, and the remarks.
    ''' </summary>
    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'FILED', @intremarks, 'INTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Writes the archive row: the shelf number from its box, the document title as DocType, and
    ''' date and time as separate strings. Timer1 formats these as two-digit month, day and
    ''' four-digit year, and a 12-hour time with AM or PM.
    ''' </summary>
    Sub SaveToArchive()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_archiving (LogNo, LogName, ShelfNo, DocType, Subject, Encoder, DateStamp, TimeStamp, Remarks) VALUES (@logno, @logname, @shelfno, @doctype, @subject, @encoder, @date, @time, @remarks)"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@logname", "INTERNALLogNo")
        comm.Parameters.AddWithValue("@shelfno", TextBoxShelfNo.Text)
        comm.Parameters.AddWithValue("@doctype", LabelDocumentTitle.Text)
        comm.Parameters.AddWithValue("@subject", LabelSubject.Text)
        comm.Parameters.AddWithValue("@encoder", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@date", DateInPut)
        comm.Parameters.AddWithValue("@time", TimeInput)
        comm.Parameters.AddWithValue("@remarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Opens on the list panel and loads the COMPLETED documents at once, without waiting for the
    ''' countdown.
    ''' </summary>
    Private Sub IC_Archiving_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep4Items()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The filing writes take whatever these three values held at the last tick.
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
        DateInPut = DateTime.Now.ToString("MM/dd/yyyy")
        TimeInput = DateTime.Now.ToString("hh:mm tt")
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Zero or negative remaining time means the sixty seconds are up. Earlier ticks do
        ' nothing.
        If TargetDT.Subtract(DateTime.Now).TotalMilliseconds <= 0 Then
            Timer2.Stop()
            ' If any search box holds text, the refresh repeats the search so the user's filter
            ' survives it. Otherwise the full list reloads.
            If TextBoxLogNo.Text <> "" OrElse TextBoxDocuTitle.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                SearchStep4Items()
            Else
                DisplayAllStep4Items()
            End If
            Timer2.Enabled = True
            Timer()
        End If
    End Sub

    Private Sub ButtonSearch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSearch.Click
        SearchStep4Items()
    End Sub

    Private Sub ListView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListView1.DoubleClick
        Transfertxt()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        SaveButton_TagFILED()
    End Sub

    ''' <summary>
    ''' The search boxes are emptied before the reload, so later countdown refreshes also show the
    ''' full list.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxDocuTitle.Clear()
        DisplayAllStep4Items()
    End Sub

    ''' <summary>
    ''' Empties the list without reloading it. The next countdown refresh runs with empty boxes and
    ''' fills it with all COMPLETED documents.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxDocuTitle.Clear()
        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Calls MainMenu's three count routines so they run again after any status changed on this
    ''' form.
    ''' </summary>
    Private Sub IC_Archiving_FormClosed(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        MainMenu.IC_CountDisseItems()
        MainMenu.IC_CountCMSItems()
        MainMenu.IC_CountArchivingItems()
    End Sub
End Class
End Namespace
