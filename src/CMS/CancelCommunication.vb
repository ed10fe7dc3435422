' Provides a two-panel form for changing the status of external log entries. Panel1 lists
' table_receivedocu rows whose LogName is 'EXTERNALLogNo', either the first 50 by ID or filtered
' by log number, office, subject and, optionally, date. Double-clicking a row opens Panel2 with
' that entry's routing rows and status history. There the admin picks an action, which
' UpdateOption turns into a status word in LabelAction, and writes a remark, and CancelThisComm
' then saves the status, appends a history row and, for a cancellation, marks the routing rows
' too. Every query reuses the shared CONNECTION, Query, comm and Reader, and LabelLogNo carries
' the selected log number into every detail query and update.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class CancelCommunication
    ''' <summary>
    ''' Set from the ID column of the row opened in Transfertxt.
    ''' </summary>
    Dim ItemID As String

    ''' <summary>
    ''' Fills ListView1 with at most 50 external entries in ascending ID order, so the lowest IDs
    ''' are shown. The six columns added here (ID, LogNo, FromOffice, LetterSubject, received date
    ''' and time, Status) fix the SubItems indexes that Transfertxt reads.
    ''' </summary>
    Sub DisplayAllItems()
        ListView1.Items.Clear()
        ' Closing before opening lets the call work whether or not the connection was left open,
        ' and it ends any reader the previous query left open on it.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE LogName = 'EXTERNALLogNo' ORDER BY ID LIMIT 50"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            ' Appending an empty string makes a NULL column show as blank text.
            Dim DisplayItems = ListView1.Items.Add(Convert.ToString(Reader!ID & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!LogNo & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!FromOffice & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!LetterSubject & ""))
            ' Date and time are stored in separate columns and joined here with a space into one
            ' display column.
            DisplayItems.SubItems.Add(Convert.ToString(Reader!DateReceived & " " & Reader!TimeReceived))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!Status & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Runs one of two queries, depending on the date checkbox. Both apply the same three text
    ''' filters, so an empty textbox matches every row on that field because its pattern is only
    ''' wildcards.
    ''' </summary>
    Sub SearchItems()
        If CheckBoxFilterByDate.Checked = True Then
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_receivedocu WHERE STR_TO_DATE(DateReceived, '%m/%d/%Y') BETWEEN @datefrom AND @dateto HAVING LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND LogName = 'EXTERNALLogNo' ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            ' The time part is dropped, and the stored MM/dd/yyyy text is compared as a date.
            ' BETWEEN includes both ends.
            comm.Parameters.AddWithValue("@datefrom", DateTimePickerFROM.Value.Date)
            comm.Parameters.AddWithValue("@dateto", DateTimePickerTO.Value.Date)
            ' The log number is matched as a prefix, while office and subject match anywhere. For
            ' example, typing 12 finds 123 but not 512.
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            comm.Parameters.AddWithValue("@fromoffice", "%" & TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@subject", "%" & TextBoxSubject.Text & "%")
            Reader = comm.ExecuteReader
            Do While Reader.Read
                Dim DisplayItems = ListView1.Items.Add(Convert.ToString(Reader!ID & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!LogNo & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!FromOffice & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!LetterSubject & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!DateReceived & " " & Reader!TimeReceived))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!Status & ""))
            Loop
        Else
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND LogName = 'EXTERNALLogNo' ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            comm.Parameters.AddWithValue("@fromoffice", "%" & TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@subject", "%" & TextBoxSubject.Text & "%")
            Reader = comm.ExecuteReader
            Do While Reader.Read
                Dim DisplayItems = ListView1.Items.Add(Convert.ToString(Reader!ID & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!LogNo & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!FromOffice & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!LetterSubject & ""))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!DateReceived & " " & Reader!TimeReceived))
                DisplayItems.SubItems.Add(Convert.ToString(Reader!Status & ""))
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Needs a selected row, which the double-click that calls it normally provides. It copies the
    ''' row into the Panel2 labels and must set LabelLogNo before DisplayDocuRoute and DocuLog run,
    ''' because both query by that label.
    ''' </summary>
    Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        DisplayDocuRoute()
        DocuLog()
        Panel1.Hide()
        Panel2.Show()
    End Sub

    ''' <summary>
    ''' Lists the routing rows for the selected log number. No wildcard is added to the pattern, so
    ''' LIKE acts as an exact match unless the log number itself holds % or _.
    ''' </summary>
    Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader

        Do While Reader.Read
            Dim DisplayItems = ListViewSelectedOffice.Items.Add(Convert.ToString(Reader!ID & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!OfficeDestination & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!DateReceived & ", " & Reader!TimeReceived))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!NameOfReceiver & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!NameOfMessenger & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!Status & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Lists the status history for the selected log number in ID order, including the rows that
    ''' SaveToTable_docuLog appends.
    ''' </summary>
    Sub DocuLog()
        ListViewDocuLog.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_doculog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader

        Do While Reader.Read
            Dim DisplayItems = ListViewDocuLog.Items.Add(Convert.ToString(Reader!ID & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!ReceivedBy & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!TimeStamp & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!Status & ""))
            DisplayItems.SubItems.Add(Convert.ToString(Reader!Remarks & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Gives TextBoxSubject an autocomplete list of at most five subjects, in alphabetical order,
    ''' that contain the box's current text. When Load calls it with an empty box, it loads the
    ''' first five subjects. A NULL subject would make CStr throw.
    ''' </summary>
    Sub SubjectSuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT LetterSubject FROM table_receivedocu WHERE LetterSubject LIKE @search AND LogName = 'EXTERNALLogNo' ORDER BY LetterSubject asc LIMIT 5"

        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        Dim DataCollection As New AutoCompleteStringCollection
        Dim DataList As New List(Of String)
        While (Reader.Read)
            DataList.Add(CStr(Reader("LetterSubject")))
        End While
        DataCollection.AddRange(DataList.ToArray)
        With TextBoxSubject
            .AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = DataCollection
        End With
    End Sub
    ''' <summary>
    ''' Works like SubjectSuggest, but for the originating-office box.
    ''' </summary>
    Sub FROMOFFICESuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT FromOffice FROM table_receivedocu WHERE FromOffice LIKE @search AND LogName = 'EXTERNALLogNo' ORDER BY FromOffice asc LIMIT 5"

        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxFromOffice.Text & "%")
        Reader = comm.ExecuteReader
        Dim DataCollection As New AutoCompleteStringCollection
        Dim DataList As New List(Of String)
        While (Reader.Read)
            DataList.Add(CStr(Reader("FromOffice")))
        End While
        DataCollection.AddRange(DataList.ToArray)
        With TextBoxFromOffice
            .AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = DataCollection
        End With
    End Sub
    ''' <summary>
    ''' Works the same way for the log number box. Unlike the search, these suggestions match the
    ''' text anywhere in LogNo, not only as a prefix.
    ''' </summary>
    Sub LogSuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT LogNo FROM table_receivedocu WHERE LogNo LIKE @search AND LogName = 'EXTERNALLogNo' ORDER BY LogNo asc LIMIT 5"

        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxLogNo.Text & "%")
        Reader = comm.ExecuteReader
        Dim DataCollection As New AutoCompleteStringCollection
        Dim DataList As New List(Of String)
        While (Reader.Read)
            DataList.Add(CStr(Reader("LogNo")))
        End While
        DataCollection.AddRange(DataList.ToArray)
        With TextBoxLogNo
            .AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = DataCollection
        End With
    End Sub

    ''' <summary>
    ''' Checks the remarks first and then the action, stopping at the first empty field. After a Yes
    ''' confirmation it updates the entry, appends a history row, updates the routing rows when
    ''' cancelling, then reloads the list and returns to Panel1.
    ''' </summary>
    Sub CancelThisComm()
        If TextBoxInternalRemarks.Text = "" Then
            MessageBox.Show("Please provide reason for update remarks")
            TextBoxInternalRemarks.Focus()
            Exit Sub

        ElseIf ComboBoxAdminControl.Text = "" Then
            MessageBox.Show("Please select action")
            Exit Sub

        Else
            Dim Check_Update As DialogResult

            Check_Update = MessageBox.Show("Update LOG NUMBER: " & LabelLogNo.Text & "?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Check_Update = DialogResult.Yes Then
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = @status WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
                ' The status comes from LabelAction, which UpdateOption sets, not from the combo
                ' text itself.
                comm.Parameters.AddWithValue("@status", LabelAction.Text)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                ' Every row matching the log number and LogName gets the same remark and status.
                comm.ExecuteNonQuery()
                MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW UPDATED")
                ' These run after the main update. An exception in either one stops the method
                ' before the list refresh and the panel switch.
                SaveToTable_docuLog()
                TagCompleteDocuDest()
                ListViewSelectedOffice.Items.Clear()
                DisplayAllItems()
                Panel1.Show()
                Panel2.Hide()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only a cancellation is copied to the routing rows; the back-to-step statuses leave them as
    ''' they are.
    ''' </summary>
    Sub TagCompleteDocuDest()
        If LabelAction.Text = "CANCELLED" Then
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "Update table_documentdestinationlog SET Status = @status WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@status", LabelAction.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Appends one history row. ReceivedBy is the welcome-label text from the MainMenu form, and
    ''' TimeStamp is the LabelDateTime text that Timer1 keeps current in MM/dd/yyyy, hh:mm tt form.
    ''' </summary>
    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, @status, @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", My.Forms.MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.Parameters.AddWithValue("@status", LabelAction.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Turns the chosen action into the status word that CancelThisComm writes; for example, 'Back
    ''' to Step Executive Action' gives FORSIGNATURE. Any other text leaves LabelAction as it was
    ''' and shows a message.
    ''' </summary>
    Sub UpdateOption()
        If ComboBoxAdminControl.Text = "Cancel Communication" Then
            LabelAction.Text = "CANCELLED"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Transmittal/Endorsement" Then
            LabelAction.Text = "ACTED"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Executive Action" Then
            LabelAction.Text = "FORSIGNATURE"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Dessimination" Then
            LabelAction.Text = "SIGNED"
        Else
            MessageBox.Show("Please select valid action")
        End If
    End Sub

    ''' <summary>
    ''' The From and To pickers are shown only while filtering by date, which matches the branch
    ''' SearchItems takes.
    ''' </summary>
    Private Sub CheckBoxFilterByDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFilterByDate.CheckedChanged
        If CheckBoxFilterByDate.Checked = True Then
            LabelFROM.Visible = True
            DateTimePickerFROM.Visible = True
            LabelTO.Visible = True
            DateTimePickerTO.Visible = True
        Else
            LabelFROM.Visible = False
            DateTimePickerFROM.Visible = False
            LabelTO.Visible = False
            DateTimePickerTO.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Starts on the list panel with the date filter hidden, loads the first 50 entries and fills
    ''' the three autocomplete lists.
    ''' </summary>
    Private Sub CancelCommunication_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        LabelFROM.Visible = False
        DateTimePickerFROM.Visible = False
        LabelTO.Visible = False
        DateTimePickerTO.Visible = False
        DisplayAllItems()
        SubjectSuggest()
        FROMOFFICESuggest()
        LogSuggest()
    End Sub

    ''' <summary>
    ''' Returns from the detail panel, reloads the list and clears the action inputs, so the next
    ''' entry opened starts blank.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        DisplayAllItems()
        TextBoxInternalRemarks.Clear()
        ComboBoxAdminControl.Text = ""
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Transfertxt()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Uses 12-hour time with AM/PM; this text becomes the TimeStamp of the history row.
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        SearchItems()
    End Sub

    ''' <summary>
    ''' Unchecking the box fires CheckedChanged, which hides the date pickers. The list stays empty
    ''' until the next search.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        CheckBoxFilterByDate.Checked = False
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ListView1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Resets the date filter and the action inputs when the form closes.
    ''' </summary>
    Private Sub CancelCommunication_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        CheckBoxFilterByDate.Checked = False
        TextBoxInternalRemarks.Clear()
        ComboBoxAdminControl.Text = ""
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CancelThisComm()
    End Sub

    ''' <summary>
    ''' Each selection change sets LabelAction at once, before Button2 runs the update.
    ''' </summary>
    Private Sub ComboBoxAdminControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAdminControl.SelectedIndexChanged
        UpdateOption()
    End Sub
End Class
End Namespace
