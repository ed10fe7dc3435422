' Lists received external documents whose status is COMPLETED, lets the user narrow them by log
' number, originating office and subject prefixes, and files a chosen document onto a shelf.
' Double-clicking a row copies its columns into labels, loads that log number's routing rows and
' swaps Panel1 for Panel2. Saving refuses while any routing row is still SENT and requires a shelf
' number. After confirmation it marks the record FILED, writes a log row and an archive row, and
' marks the routing rows FILED. Every query shares CONNECTION, comm, Reader and Query, so each
' method closes and reopens the connection before running its command.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class Archiving
    ''' <summary>
    ''' DateInPut and TimeInput are refreshed on every Timer1 tick and read by SaveToArchive; they
    ''' stay Nothing until Timer1 has ticked once.
    ''' </summary>
    Dim ItemID, DateInPut, TimeInput As String
    ''' <summary>
    ''' Column order here (ID, LogNo, FromOffice, subject, date plus time, remarks) is what
    ''' Transfertxt reads by index, so both fill methods and Transfertxt must change together.
    ''' </summary>
    Sub DisplayAllStep6Items()
        ListView1.Items.Clear()
        ' Closing first also ends a reader left open by an earlier query, because the connection
        ' can serve only one open reader at a time.
        CONNECTION.Close()
        CONNECTION.Open()
        'START STEP 1 QUERY
        Query = "SELECT * FROM table_receivedocu WHERE Status = 'COMPLETED' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            ' Concatenating with an empty string turns a DBNull column into an empty string before
            ' it reaches the list.
            With ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
                .SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                .SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        End While
    End Sub
    Sub SearchStep6Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        'START QUERY
        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND Status = 'COMPLETED' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@fromoffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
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
    ''' <summary>
    ''' SelectedItems(0) assumes a row is selected, which a double-click on an item provides. The
    ''' date label receives the combined date and time column.
    ''' </summary>
    Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems(0).SubItems(4).Text
        TextBoxShelfNo.Clear()
        TextBoxShelfNo.Focus()
        DisplayDocuRoute()
        Panel1.Hide()
        Panel2.Show()
    End Sub
    Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        'START STEP 1 QUERY
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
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
    ''' Each routing row is checked for a SENT row at its office, and any hit aborts before anything
    ''' is written. An empty routing list passes the check.
    ''' </summary>
    Sub SaveButton_TagFILED()
        For Each item As ListViewItem In ListViewSelectedOffice.Items
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @office AND Status = 'SENT' AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@office", item.SubItems(1).Text)
            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as COMPLETED")
                Exit Sub
            End If
        Next
        If TextBoxShelfNo.Text = "" Then
            MessageBox.Show("Please specify Shelf No")
            Exit Sub
        End If
        ' Only a Yes answer writes anything; No leaves Panel2 open with its entries intact.
        Dim Message As DialogResult = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS FILED?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If Message = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' Every received record sharing this log number under EXTERNALLogNo is updated, not
            ' only the selected ID.
            Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'FILED' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
            ' The log row, archive row and routing update all read the labels and text boxes, so
            ' they must run before those controls are cleared below.
            SaveToTable_docuLog()
            SaveToArchive()
            TagCompleteDocuDest()
            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS FILED")
            ListViewSelectedOffice.Items.Clear()
            ' Reloading drops the filed record from the list, because its status is no longer
            ' COMPLETED.
            DisplayAllStep6Items()
            Panel1.Show()
            Panel2.Hide()
            TextBoxShelfNo.Clear()
        End If
    End Sub
    Sub TagCompleteDocuDest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "Update table_documentdestinationlog SET Status = 'FILED' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Records the filing in the document log, with the operator name taken from the main menu's
    ''' welcome label and the time from the clock label as text.
    ''' </summary>
    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        'START QUERY
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'FILED', @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The originating office is stored in the DocType column, and date and time come from the
    ''' strings Timer1 keeps current.
    ''' </summary>
    Sub SaveToArchive()
        CONNECTION.Close()
        CONNECTION.Open()
        'START QUERY
        Query = "INSERT INTO table_archiving (LogNo, LogName, ShelfNo, DocType, Subject, Encoder, DateStamp, TimeStamp, Remarks) VALUES (@logno, @logname, @shelfno, @doctype, @subject, @encoder, @date, @time, @remarks)"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@logname", "EXTERNALLogNo")
        comm.Parameters.AddWithValue("@shelfno", TextBoxShelfNo.Text)
        comm.Parameters.AddWithValue("@doctype", LabelOriginatingOffice.Text)
        comm.Parameters.AddWithValue("@subject", LabelSubject.Text)
        comm.Parameters.AddWithValue("@encoder", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@date", DateInPut)
        comm.Parameters.AddWithValue("@time", TimeInput)
        comm.Parameters.AddWithValue("@remarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' hh is a 12-hour clock, so tt is what separates morning from afternoon in these strings.
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
        DateInPut = DateTime.Now.ToString("MM/dd/yyyy")
        TimeInput = DateTime.Now.ToString("hh:mm tt")
    End Sub
    Private Sub Archiving_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep6Items()
    End Sub
    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        SearchStep6Items()
    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Transfertxt()
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveButton_TagFILED()
    End Sub
    ''' <summary>
    ''' Returns to the list with all filters emptied, so the reload shows every completed record.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        DisplayAllStep6Items()
    End Sub
    ''' <summary>
    ''' Refreshes the main menu's counters so they reflect any documents filed while this form was
    ''' open.
    ''' </summary>
    Private Sub Archiving_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        MainMenu.CountForIndorsementItems()
        MainMenu.CountEAItems()
        MainMenu.CountDisseItems()
        MainMenu.CountCMSItems()
        MainMenu.CountArchivingItems()
    End Sub
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Empties the list without reloading; it stays empty until a search, the back button or a
    ''' Timer2 refresh.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ListView1.Items.Clear()
    End Sub
    'Start Timer2
    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Dim TargetDT As DateTime
    ''' <summary>
    ''' Starts a countdown of CountDownFrom from now, polled every 10 ms by Timer2_Tick.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Ticks before the target time do nothing, so a refresh happens only once per 60-second
        ' countdown.
        If TargetDT.Subtract(DateTime.Now).TotalMilliseconds > 0 Then
            'Do Nothing
        Else
            Timer2.Stop()
            ' Keeps the user's filter when a refresh is due. Any non-empty box reruns the search,
            ' and otherwise all completed records are shown.
            If TextBoxLogNo.Text <> "" OrElse TextBoxFromOffice.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                SearchStep6Items()
            Else
                DisplayAllStep6Items()
            End If
            Timer2.Enabled = True
            ' Restarting sets a fresh target 60 seconds ahead, so refreshes repeat for as long as
            ' the form is open.
            Timer()
        End If
    End Sub
End Class
End Namespace
