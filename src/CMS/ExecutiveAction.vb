' Lists external received documents awaiting signature, lets the user narrow them by prefix
' search, opens one to show its routing destinations, and records it as Acted or Signed. Every
' step goes through the shared CONNECTION, Query, comm and Reader members, and closes and reopens
' the connection before running its own command. Loading the form shows the list. Double-clicking
' a row fills the detail labels and switches to the detail panel. Saving updates the record,
' appends a history row and returns to a refreshed list. Timer2 reloads the list about once a
' minute, and Timer1 keeps the clock label that becomes the logged timestamp.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class ExecutiveAction
    Public Sub DisplayAllStep3Items()
        ListView1.Items.Clear()
        ' Close before Open lets this run whether or not an earlier call left the connection open.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE Status = 'ForSignature' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            ' Columns go in a fixed order: ID, LogNo, FromOffice, subject, date plus time, and
            ' remarks. TransferText reads SubItems 1 to 4 by these positions. Appending "" makes a
            ' NULL column show as an empty cell.
            Dim item As ListViewItem = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
            item.SubItems.Add(Convert.ToString(Reader("FromOffice") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LetterSubject") & ""))
            ' Date and time share one column, joined by a single space.
            item.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
            item.SubItems.Add(Convert.ToString(Reader("InternalRemarks") & ""))
        Loop
    End Sub

    Public Sub SearchStep3Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        ' Each box is a prefix match because "%" is appended below. An empty box becomes "%",
        ' which matches any non-NULL value, so rows with a NULL in that column never show here.
        ' Typing "EX-12" matches "EX-12" and "EX-123".
        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND Status = 'ForSignature' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@fromoffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item As ListViewItem = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
            item.SubItems.Add(Convert.ToString(Reader("FromOffice") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LetterSubject") & ""))
            item.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
            item.SubItems.Add(Convert.ToString(Reader("InternalRemarks") & ""))
        Loop
    End Sub

    Public Sub TransferText()
        ' Needs a selected row; SelectedItems(0) fails if none is selected.
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = (ListView1.SelectedItems(0).SubItems(1).Text)
        LabelOriginatingOffice.Text = (ListView1.SelectedItems(0).SubItems(2).Text)
        LabelSubject.Text = (ListView1.SelectedItems(0).SubItems(3).Text)
        LabelDateReceived.Text = (ListView1.SelectedItems(0).SubItems(4).Text)
        ' Must run after LabelLogNo is set, because the route query filters on that label.
        DisplayDocuRoute()
        Panel1.Hide()
        Panel2.Show()
        ' Clears both boxes so a choice from the previously opened document does not carry over.
        CheckBoxActed.Checked = False
        CheckBoxSigned.Checked = False
    End Sub

    Public Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        ' No wildcard is added, so LIKE acts as an exact match unless the log number itself
        ' contains % or _.
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item As ListViewItem = ListViewSelectedOffice.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("OfficeDestination") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Acts only after the user confirms. Acted is tested before Signed. The CheckedChanged
    ''' handlers keep at most one of the two boxes checked.
    ''' </summary>
    Public Sub ButtonSave_ExecAction()
        'MESSAGEBOX SAVE
        Dim result As DialogResult = MessageBox.Show("Make Executive Action?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        'DETERMINE IF YES
        If result = System.Windows.Forms.DialogResult.Yes Then
            'SAVE CHANGES HERE
            If CheckBoxActed.Checked = True Or CheckBoxSigned.Checked = True Then
                If CheckBoxActed.Checked = True Then
                    CONNECTION.Close()
                    CONNECTION.Open()
                    ' Matches on LogNo and log name rather than on the selected ID, so every row
                    ' sharing that log number gets the new status and remarks.
                    Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'Acted' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    comm.ExecuteNonQuery()
                    ' Must run before the remarks box is cleared below, because the history row
                    ' copies TextBoxInternalRemarks.
                    SaveToTable_docuLog_Acted()
                    MessageBox.Show("Communication Acted")
                    Panel1.Show()
                    Panel2.Hide()
                    TextBoxInternalRemarks.Clear()
                    ' The updated row no longer has status ForSignature, so it drops out of the
                    ' reloaded list.
                    DisplayAllStep3Items()
                ElseIf CheckBoxSigned.Checked = True Then
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'Signed' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    comm.ExecuteNonQuery()
                    SaveToTable_docuLog_Signed()
                    MessageBox.Show("Communication Signed")
                    Panel1.Show()
                    Panel2.Hide()
                    TextBoxInternalRemarks.Clear()
                    DisplayAllStep3Items()
                Else
                    MessageBox.Show("Please select document action")
                End If

            Else
                MessageBox.Show("CHANGES WAS NOT SAVED")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Appends one history row per action. ReceivedBy comes from the main menu's welcome label.
    ''' TimeStamp is the clock label text, which has minute resolution on a 12-hour clock with
    ''' AM/PM.
    ''' </summary>
    Public Sub SaveToTable_docuLog_Acted()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'Acted', @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    Public Sub SaveToTable_docuLog_Signed()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'Signed', @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    'TIMER
    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60) ' Or use the constructor 
    Dim ItemID As String
    ''' <summary>
    ''' Deadline that Timer2_Tick compares against the current time.
    ''' </summary>
    Dim TargetDT As DateTime

    ''' <summary>
    ''' A 10 ms interval only sets how often the deadline is checked; the reload itself waits for
    ''' the full 60 seconds. Calling this again pushes the deadline to 60 seconds from now.
    ''' </summary>
    Public Sub Timer()
        Timer2.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The format "MM/dd/yyyy, hh:mm tt" set here is the exact text stored as TimeStamp in
        ' table_doculog.
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    ''' <summary>
    ''' Checking one box unchecks the other. That fires the other box's handler with Checked False,
    ''' which exits at once, so the two handlers do not bounce back and forth.
    ''' </summary>
    Private Sub CheckBoxActed_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxActed.CheckedChanged
        If CheckBoxActed.Checked = True Then
            CheckBoxSigned.Checked = False
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CheckBoxSigned_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSigned.CheckedChanged
        If CheckBoxSigned.Checked = True Then
            CheckBoxActed.Checked = False
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ButtonSave_ExecAction()
    End Sub

    ''' <summary>
    ''' Always opens on the list panel with the full, unfiltered list.
    ''' </summary>
    Private Sub ExecutiveAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep3Items()
    End Sub

    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        SearchStep3Items()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        TransferText()
    End Sub

    ''' <summary>
    ''' Returns to the list without saving, and reloads it so any changes made since it was last
    ''' shown appear.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep3Items()
    End Sub

    Private Sub ExecutiveAction_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Refreshes the main menu's counters so they reflect any status changes made in this form.
        Call MainMenu.CountForIndorsementItems()
        Call MainMenu.CountEAItems()
        Call MainMenu.CountDisseItems()
        Call MainMenu.CountCMSItems()
        Call MainMenu.CountArchivingItems()
        CheckBoxActed.Checked = False
        CheckBoxSigned.Checked = False
    End Sub

    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ' Only the list is emptied here. It fills again on the next search or on the next Timer2
        ' reload, which shows everything once the boxes are empty.
        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' TargetDT starts at DateTime.MinValue, so the first tick reloads at once and arms the
        ' countdown. After that the list reloads about every 60 seconds, through the search while
        ' a search box holds text.
        If TargetDT.Subtract(Date.Now).TotalMilliseconds > 0 Then
            Exit Sub
        Else
            ' Stops the timer while the list reloads; it is restarted below with a fresh deadline.
            Timer2.Stop()
            ' While any search box holds text, the reload keeps the user's filter instead of
            ' showing the full list.
            If TextBoxLogNo.Text <> "" OrElse TextBoxFromOffice.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                SearchStep3Items()
            Else
                DisplayAllStep3Items()
            End If

            ' Timer() sets the next deadline from the end of this reload, so reloads are spaced
            ' about 60 seconds apart plus query time.
            Timer2.Enabled = True
            Timer()
        End If
    End Sub
End Class
End Namespace
