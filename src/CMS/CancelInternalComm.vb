' Lists internal received documents from a MySQL table, lets the user filter them, and changes the
' status of one chosen log number. The form has two panels: Panel1 holds the list and search
' controls, and Panel2 holds the detail view. Double-clicking a row opens the detail view, which
' loads that log number's routing entries and history. On confirm, CancelThisComm writes the new
' status and remarks to the document, adds a history row, and for a cancellation also marks the
' routing entries cancelled, then returns to the list. Every query uses the shared CONNECTION,
' Query, comm and Reader and keeps to rows whose LogName is 'INTERNALLogNo'.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class CancelInternalComm
    ''' <summary>
    ''' Fills ListView1 with at most the first 50 matching rows in ascending ID order. Its six
    ''' columns are ID, log number, title, subject, date and time, and status, and Transfertxt reads
    ''' them back by index.
    ''' </summary>
    Public Sub DisplayAllItems()
        ListView1.Items.Clear()
        ' Closing and reopening the shared connection before each query releases any reader still
        ' open from an earlier query, since one connection serves one open reader at a time.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedinternaldocu WHERE LogName = 'INTERNALLogNo' ORDER BY ID LIMIT 50"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            Dim ListItem As ListViewItem = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("DocuTitle") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("DocuSubject") & ""))
            ' Date and time are joined with a space into a single column.
            ListItem.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
            ListItem.SubItems.Add(Convert.ToString(Reader("Status") & ""))
        End While
    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 from the search boxes. The date branch adds a range on DateReceived and
    ''' the other branch ignores dates. Both fill the same six columns as DisplayAllItems, so
    ''' Transfertxt works on either result.
    ''' </summary>
    Public Sub SearchItems()
        If CheckBoxFilterByDate.Checked = True Then
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_receivedinternaldocu WHERE STR_TO_DATE(DateReceived, '%m/%d/%Y') BETWEEN @datefrom AND @dateto HAVING LogNo LIKE @logno AND DocuTitle LIKE @docutitle  AND DocuSubject LIKE @docusubject AND LogName = 'INTERNALLogNo' ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            ' Value.Date drops the time of day. BETWEEN includes both ends, and the stored
            ' MM/dd/yyyy text is compared as a date.
            comm.Parameters.AddWithValue("@datefrom", DateTimePickerFROM.Value.Date)
            comm.Parameters.AddWithValue("@dateto", DateTimePickerTO.Value.Date)
            ' The log number matches as a prefix: "23" becomes "23%", which finds 230 and 2301 but
            ' not 123. Title and subject match anywhere, so "acc" becomes "%acc%". An empty box
            ' leaves only "%", which matches every non-null value.
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            comm.Parameters.AddWithValue("@docutitle", "%" & TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@docusubject", "%" & TextBoxSubject.Text & "%")
            Reader = comm.ExecuteReader
            While Reader.Read
                Dim ListItem As ListViewItem = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DocuTitle") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DocuSubject") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
                ListItem.SubItems.Add(Convert.ToString(Reader("Status") & ""))
            End While
        Else
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            ' Same filters as the date branch but without the range. Unlike DisplayAllItems, this
            ' branch has no 50-row limit.
            Query = "SELECT * FROM table_receivedinternaldocu WHERE LogNo LIKE @logno AND DocuTitle LIKE @docutitle AND DocuSubject LIKE @docusubject AND LogName = 'INTERNALLogNo' ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            comm.Parameters.AddWithValue("@docutitle", "%" & TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@docusubject", "%" & TextBoxSubject.Text & "%")
            Reader = comm.ExecuteReader
            While Reader.Read
                Dim ListItem As ListViewItem = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DocuTitle") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DocuSubject") & ""))
                ListItem.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
                ListItem.SubItems.Add(Convert.ToString(Reader("Status") & ""))
            End While
        End If
    End Sub

    ''' <summary>
    ''' ID of the row last opened by Transfertxt.
    ''' </summary>
    Private ItemID As String

    ''' <summary>
    ''' Runs on a double-click in ListView1 and needs a selected row, because SelectedItems(0) fails
    ''' when nothing is selected. Sub-item indexes 1 to 3 are the log number, title and subject
    ''' columns that DisplayAllItems and SearchItems add.
    ''' </summary>
    Public Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        ' The labels are filled first because DisplayDocuRoute and DocuLog use LabelLogNo.Text as
        ' their query key.
        DisplayDocuRoute()
        DocuLog()
        Panel1.Hide()
        Panel2.Show()
    End Sub

    ''' <summary>
    ''' Lists the routing entries for the opened log number. LIKE without wildcards acts as an exact
    ''' match unless the label text itself holds % or _.
    ''' </summary>
    Public Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            Dim ListItem As ListViewItem = ListViewSelectedOffice.Items.Add(Convert.ToString(Reader("ID") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("OfficeDestination") & ""))
            ' Date and time are joined with ", " here, not with a space as in ListView1.
            ListItem.SubItems.Add(Convert.ToString(Reader("DateReceived") & ", " & Reader("TimeReceived")))
            ListItem.SubItems.Add(Convert.ToString(Reader("NameOfReceiver") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("NameOfMessenger") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("Status") & ""))
        End While
    End Sub

    ''' <summary>
    ''' Shows the status history rows for the opened log number in ID order. SaveToTable_docuLog
    ''' adds a row here on each confirmed update.
    ''' </summary>
    Public Sub DocuLog()
        ListViewDocuLog.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_doculog WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            Dim ListItem As ListViewItem = ListViewDocuLog.Items.Add(Convert.ToString(Reader("ID") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("ReceivedBy") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("TimeStamp") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("Status") & ""))
            ListItem.SubItems.Add(Convert.ToString(Reader("Remarks") & ""))
        End While
    End Sub

    ''' <summary>
    ''' Fills the subject box's autocomplete list with up to five matching subjects in alphabetical
    ''' order. It runs at load, so it uses whatever text the box holds then. With an empty box the
    ''' pattern is "%%" and the list is the first five subjects.
    ''' </summary>
    Public Sub SubjectSuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT DocuSubject FROM table_receivedinternaldocu WHERE DocuSubject LIKE @search AND LogName = 'INTERNALLogNo' ORDER BY DocuSubject asc LIMIT 5"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        Dim AutoSub As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        Dim NewSub As List(Of String) = New List(Of String)

        ' Values are collected in a list first and handed to the collection in one AddRange call.
        Do While (Reader.Read)
            NewSub.Add(Reader("DocuSubject"))
        Loop
        AutoSub.AddRange(NewSub.ToArray())
        ' SuggestAppend both shows the drop-down and completes the typed text. CustomSource makes
        ' the box use the list built here.
        With TextBoxSubject
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = AutoSub
        End With
    End Sub

    ''' <summary>
    ''' Same steps as SubjectSuggest, for the DocuTitle column typed into the from-office box.
    ''' </summary>
    Public Sub FROMOFFICESuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT DocuTitle FROM table_receivedinternaldocu WHERE DocuTitle LIKE @search AND LogName = 'INTERNALLogNo' ORDER BY DocuTitle asc LIMIT 5"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxFromOffice.Text & "%")
        Reader = comm.ExecuteReader
        Dim AutoSub As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        Dim NewSub As List(Of String) = New List(Of String)

        Do While (Reader.Read)
            NewSub.Add(Reader("DocuTitle"))
        Loop
        AutoSub.AddRange(NewSub.ToArray())
        With TextBoxFromOffice
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = AutoSub
        End With
    End Sub

    ''' <summary>
    ''' Same steps for log numbers. Unlike the search, this pattern matches the typed text anywhere
    ''' in the number.
    ''' </summary>
    Public Sub LogSuggest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT LogNo FROM table_receivedinternaldocu WHERE LogNo LIKE @search AND LogName = 'INTERNALLogNo' ORDER BY LogNo asc LIMIT 5"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@search", "%" & TextBoxLogNo.Text & "%")
        Reader = comm.ExecuteReader
        Dim AutoSub As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        Dim NewSub As List(Of String) = New List(Of String)

        Do While (Reader.Read)
            NewSub.Add(Reader("LogNo"))
        Loop
        AutoSub.AddRange(NewSub.ToArray())
        With TextBoxLogNo
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource = AutoSub
        End With
    End Sub

    ''' <summary>
    ''' Applies the chosen action to the opened log number. Remarks and an action are both required,
    ''' and nothing is written unless the user answers Yes.
    ''' </summary>
    Public Sub CancelThisComm()
        If TextBoxInternalRemarks.Text = "" Then
            MessageBox.Show("Please provide reason for update remarks")
            TextBoxInternalRemarks.Focus()
            Exit Sub
        End If
        If ComboBoxAdminControl.Text = "" Then
            MessageBox.Show("Please select action")
            Exit Sub
        End If
        ' LabelAction, set by UpdateOption when the combo selection changes, supplies the new
        ' status for every write below.
        Dim Check_Update As DialogResult = MessageBox.Show("UPDATE LOG NUMBER: " & LabelLogNo.Text & "?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If Check_Update = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' LIKE on the label text updates every internal row carrying that log number, not only
            ' the row opened by ID.
            Query = "Update table_receivedinternaldocu SET InternalRemarks = @intremarks, Status = @status WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@status", LabelAction.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW UPDATED")
            ' The history row reuses the same remarks and action text as the main update, read
            ' from the controls before anything clears them.
            SaveToTable_docuLog()
            TagCompleteDocuDest()
            ListViewSelectedOffice.Items.Clear()
            ' Reloading the list shows the new status before the view switches back to Panel1.
            DisplayAllItems()
            Panel1.Show()
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Only a cancellation carries over to the routing log, and the step-back actions leave routing
    ''' entries as they are. For CANCELLED, every internal routing row with the log number gets
    ''' status CANCELLED.
    ''' </summary>
    Public Sub TagCompleteDocuDest()
        If LabelAction.Text = "CANCELLED" Then
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "Update table_documentdestinationlog SET Status = @status WHERE LogNo LIKE @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@status", LabelAction.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Appends one history row with the log number, the main menu's welcome label text as the user,
    ''' LabelDateTime as the time stamp, and the action and remarks.
    ''' </summary>
    Public Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, @status, @intremarks, 'INTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        ' The time stamp is the label text set by Timer1, so it is only as current as the last
        ' tick.
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.Parameters.AddWithValue("@status", LabelAction.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Maps each combo choice to the status word stored in the database. Cancel gives CANCELLED,
    ''' and the three step-back choices give ACTED, FORSIGNATURE and LOGGED. Any other text shows a
    ''' warning and leaves LabelAction unchanged.
    ''' </summary>
    Public Sub UpdateOption()
        If ComboBoxAdminControl.Text = "Cancel Communication" Then
            LabelAction.Text = "CANCELLED"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Transmittal/Endorsement" Then
            LabelAction.Text = "ACTED"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Executive Action" Then
            LabelAction.Text = "FORSIGNATURE"
        ElseIf ComboBoxAdminControl.Text = "Back to Step Dessimination" Then
            LabelAction.Text = "LOGGED"
        Else
            MessageBox.Show("Please select valid action")
        End If
    End Sub

    ''' <summary>
    ''' Starts on the list panel with the date filter hidden, then loads the list and the three
    ''' autocomplete sources.
    ''' </summary>
    Private Sub CancelInternalComm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    ''' Shows the date pickers only while the filter is on. SearchItems reads the same check box to
    ''' choose its query.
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
    ''' Returns to the list, reloads it and clears the action inputs so the next opened log starts
    ''' blank.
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
        ' The format gives a two-digit month and day, a four-digit year, then a 12-hour time with
        ' AM or PM. This text is stored as the history time stamp.
        LabelDateTime.Text = System.DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        SearchItems()
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        ' If the box was checked, unchecking it fires CheckedChanged, which hides the date
        ' pickers.
        CheckBoxFilterByDate.Checked = False
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ' Clears the list without reloading it, so the list stays empty until the next search or
        ' reload.
        ListView1.Items.Clear()
    End Sub

    Private Sub CancelInternalComm_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Resets the filter and the action inputs when the form closes.
        CheckBoxFilterByDate.Checked = False
        TextBoxInternalRemarks.Clear()
        ComboBoxAdminControl.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CancelThisComm()
    End Sub

    Private Sub ComboBoxAdminControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAdminControl.SelectedIndexChanged
        UpdateOption()
    End Sub
End Class
End Namespace
