' Lists received external documents whose Status begins with Logged or Acted, lets the user open
' one, pick destination offices and save it onward as ForSignature or ForCompletion. Control moves
' from the list in Panel1, by double-click, to TransferText, which fills the labels and loads the
' office catalogue and any saved destinations into Panel2. SaveTransaction then updates
' table_receivedocu, adds missing table_documentdestinationlog rows, appends a table_doculog entry
' and returns to Panel1. Every query reuses the same CONNECTION, Query, comm and Reader variables,
' closing and reopening CONNECTION first, which also ends any reader still open from the previous
' query. Once Timer2 is running, it reloads the list every 60 seconds.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class ForIndorsement

    ''' <summary>
    ''' Holds the ID column of the document opened by TransferText.
    ''' </summary>
    Private itemID As String
    Private OfficeName As String
    'TIMER VARIABLES
    Private CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Private TargetDT As DateTime

#Region "Subroutines"

    ''' <summary>
    ''' Loads every external document awaiting indorsement into ListView1. The column order ID,
    ''' LogNo, FromOffice, LetterSubject, date-time, InternalRemarks must stay as is, because
    ''' TransferText reads SubItems 1 to 4 by position.
    ''' </summary>
    Sub DisplayAllStep1Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE (Status LIKE 'Logged%' OR Status LIKE 'Acted%') AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            ' Concatenating with "" turns a DBNull field into an empty string before
            ' Convert.ToString sees it.
            Dim item = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
            item.SubItems.Add(Convert.ToString(Reader("FromOffice") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LetterSubject") & ""))
            ' Date and time share one column, as the DateReceived value, a space, then the
            ' TimeReceived value.
            item.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
            item.SubItems.Add(Convert.ToString(Reader("InternalRemarks") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Same listing as DisplayAllStep1Items, narrowed by prefix matches. Each box gets "%"
    ''' appended, so an empty box becomes "%" and matches anything, and typing "12" in TextBoxLogNo
    ''' matches LogNo 12, 123 or 12-A.
    ''' </summary>
    Sub SearchStep1Items()
        ListView1.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE Status LIKE 'Logged%' OR Status LIKE 'Acted%' HAVING LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@fromoffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item = ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
            item.SubItems.Add(Convert.ToString(Reader("FromOffice") & ""))
            item.SubItems.Add(Convert.ToString(Reader("LetterSubject") & ""))
            item.SubItems.Add(Convert.ToString(Reader("DateReceived") & " " & Reader("TimeReceived")))
            item.SubItems.Add(Convert.ToString(Reader("InternalRemarks") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Needs a selected row in ListView1, since SelectedItems.Item(0) throws when nothing is
    ''' selected.
    ''' </summary>
    Sub TransferText()
        itemID = ListView1.SelectedItems.Item(0).Text
        LabelLogNo.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems.Item(0).SubItems(4).Text
        DisplayOfficeList()
        ' Runs after LabelLogNo is set, because it queries destinations by LabelLogNo.Text.
        CheckDocumentDestinationLog()
        ' If the box was checked, unchecking it fires CheckBoxOthers_CheckedChanged, which hides
        ' and clears the free-text office input.
        CheckBoxOthers.Checked = False
    End Sub

    ''' <summary>
    ''' Loads the whole destination office catalogue; SearchOffice is the filtered version.
    ''' </summary>
    Sub DisplayOfficeList()
        ListViewListOfOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_destinationoffice"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item = ListViewListOfOffice.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("OfficeName") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' For each office in ListViewSelectedOffice, looks for a destination row with the same office
    ''' name and LogNo and inserts one only when none exists, so saving a document twice does not
    ''' duplicate rows. New rows start as Pending with empty receipt fields. Offices are matched by
    ''' name (SubItems(1)), never by the ID column. Any exception is shown in a message box and the
    ''' remaining offices are skipped.
    ''' </summary>
    Sub SaveToDestinationLog()
        Try
            For Each item As ListViewItem In ListViewSelectedOffice.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @officeDes AND LogNo = @logno AND LogName = 'EXTERNALLogNo'"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@officeDes", item.SubItems(1).Text)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                Reader = comm.ExecuteReader
                ' A matching row already exists, so nothing is written for this office.
                If Reader.HasRows Then

                Else
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = ("INSERT INTO table_documentdestinationlog (LogNo, OfficeDestination, Status, LogName, DateReceived, TimeReceived, NameOfReceiver, NameOfMessenger) VALUES (@logno, @officeD, 'Pending', 'EXTERNALLogNo', '', '', '', '')")
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    comm.Parameters.AddWithValue("@officeD", item.SubItems(1).Text)
                    comm.ExecuteNonQuery()
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' With ForFiling checked, the document moves to ForCompletion and no destination is required.
    ''' Otherwise at least one destination must be listed and the status becomes ForSignature. Both
    ''' paths ask for confirmation, then update the document, write destinations and the history
    ''' row, and reset the form.
    ''' </summary>
    Sub SaveTransaction()
        If CheckBoxForFiling.Checked = True Then
            Dim dr As DialogResult = MessageBox.Show("Update Record?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If dr = Windows.Forms.DialogResult.Yes Then
                CONNECTION.Close()
                CONNECTION.Open()
                ' No "%" is appended here, unlike in the search, so the pattern is just the opened
                ' document's LogNo.
                Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'ForCompletion' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.ExecuteNonQuery()
                SaveToDestinationLog()
                ' Has to run before cleartext, because it reads CheckBoxForFiling and
                ' TextBoxInternalRemarks, which cleartext resets.
                SaveToTable_docuLog()
                MessageBox.Show("Record updated successfully")
                Panel1.Show()
                Panel2.Hide()
                cleartext()
                DisplayAllStep1Items()
            End If
        Else
            If ListViewSelectedOffice.Items.Count = 0 Then
                MessageBox.Show("Please specify document destination")
            Else
                Dim dr As DialogResult = MessageBox.Show("Update Record?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If dr = Windows.Forms.DialogResult.Yes Then
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'ForSignature' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
                    comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                    comm.ExecuteNonQuery()
                    SaveToDestinationLog()
                    SaveToTable_docuLog()
                    MessageBox.Show("Record updated successfully")
                    Panel1.Show()
                    Panel2.Hide()
                    cleartext()
                    DisplayAllStep1Items()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a history row whose Status follows the same CheckBoxForFiling test as
    ''' SaveTransaction, so the two records agree. ReceivedBy comes from MainMenu.LblWelcome.
    ''' TimeStamp is the LabelDateTime text as Timer1 formats it, at minute resolution.
    ''' </summary>
    Sub SaveToTable_docuLog()
        If CheckBoxForFiling.Checked = True Then
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "INSERT INTO table_doculog (LogName, LogNo, ReceivedBy, TimeStamp, Status, Remarks) VALUES ('EXTERNALLogNo', @logno, @receivedby, @timestamp, 'ForCompletion', @intremarks)"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim())
            comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
            comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim())
            comm.Parameters.AddWithValue("intremarks", TextBoxInternalRemarks.Text)
            comm.ExecuteNonQuery()
        Else
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "INSERT INTO table_doculog (LogName, LogNo, ReceivedBy, TimeStamp, Status, Remarks) VALUES ('EXTERNALLogNo', @logno, @receivedby, @timestamp, 'ForSignature', @intremarks)"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim())
            comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
            comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim())
            comm.Parameters.AddWithValue("intremarks", TextBoxInternalRemarks.Text)
            comm.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Copies the double-clicked catalogue office into ListViewSelectedOffice and refuses it if an
    ''' entry with the same office name is already there. Only the name is checked, so one office
    ''' cannot be listed twice even with a different ID.
    ''' </summary>
    Sub AddSelectedOffice()
        Dim itemSelected As Boolean = False
        ' The ID text is converted to Integer implicitly, so a non-numeric value would throw here.
        Dim SelectedID As Integer = ListViewListOfOffice.SelectedItems.Item(0).Text
        Dim SelectedOfficeName As String = ListViewListOfOffice.SelectedItems.Item(0).SubItems(1).Text
        For Each ITEMS As ListViewItem In ListViewSelectedOffice.Items
            If SelectedOfficeName = ITEMS.SubItems(1).Text Then
                itemSelected = True
                Exit For
            End If
        Next
        If itemSelected = False Then
            Dim item = ListViewSelectedOffice.Items.Add(Convert.ToString(SelectedID & ""))
            item.SubItems.Add(Convert.ToString(SelectedOfficeName & ""))
        Else
            MessageBox.Show("Item already exist")
        End If
    End Sub

    ''' <summary>
    ''' Removes the double-clicked offices from the list. When a destination row for that office and
    ''' LogNo exists, it is deleted from the database at once rather than at Save, so leaving
    ''' without saving does not bring it back.
    ''' </summary>
    Sub DeleteSelectedOffice()
        For Each item As ListViewItem In ListViewSelectedOffice.SelectedItems
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @office1 AND LogNo = @logno AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@office1", item.SubItems(1).Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "DELETE FROM table_documentdestinationlog WHERE OfficeDestination = @office2 AND LogNo = @logno AND LogName = 'EXTERNALLogNo'"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@office2", item.SubItems(1).Text)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.ExecuteNonQuery()
                ListViewSelectedOffice.Items.Remove(item)
            Else
                ListViewSelectedOffice.Items.Remove(item)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds a free-text office typed in TextBoxOthers, with the same name-based duplicate check as
    ''' AddSelectedOffice.
    ''' </summary>
    Sub Button_Add()
        If TextBoxOthers.Text = "" Then
            MessageBox.Show("This field cannot be empty.")
            TextBoxOthers.Focus()
        Else
            ' The ID column gets the current list count: with three offices listed, the new one
            ' shows 3. It is display only, since SaveToDestinationLog uses just the name.
            Dim CurrentID As Integer = ListViewSelectedOffice.Items.Count
            Dim SelectedOfficeName As String = TextBoxOthers.Text
            Dim itemSelected As Boolean = False
            For Each existingItem As ListViewItem In ListViewSelectedOffice.Items
                If SelectedOfficeName = existingItem.SubItems(1).Text Then
                    itemSelected = True
                    Exit For
                End If
            Next
            If itemSelected = False Then
                Dim item = ListViewSelectedOffice.Items.Add(Convert.ToString(CurrentID & ""))
                item.SubItems.Add(Convert.ToString(SelectedOfficeName & ""))
                TextBoxOthers.Clear()
                TextBoxOthers.Focus()
            Else
                MessageBox.Show("Item already exist")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ListViewSelectedOffice from the saved destinations, so reopening a document shows
    ''' its earlier choices. The ID shown here is the destination-log row ID, not the catalogue ID.
    ''' </summary>
    Sub CheckDocumentDestinationLog()
        ListViewSelectedOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item = ListViewSelectedOffice.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("OfficeDestination") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Runs on every keystroke through TextChanged; with an empty box the pattern is "%" and the
    ''' full catalogue comes back.
    ''' </summary>
    Sub SearchOffice()
        ListViewListOfOffice.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_destinationoffice WHERE OfficeName Like @officename"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@officename", TextBoxSearchOffice.Text & "%")
        Reader = comm.ExecuteReader
        Do While Reader.Read
            Dim item = ListViewListOfOffice.Items.Add(Convert.ToString(Reader("ID") & ""))
            item.SubItems.Add(Convert.ToString(Reader("OfficeName") & ""))
        Loop
    End Sub

    ''' <summary>
    ''' Ticks come every 10 ms, but Timer2_Tick only acts once TargetDT has passed, so the list
    ''' reloads once per CountDownFrom.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Resets the inputs only. List views and labels are left alone, because TransferText and the
    ''' list reload overwrite them.
    ''' </summary>
    Sub cleartext()
        TextBoxFromOffice.Clear()
        TextBoxInternalRemarks.Clear()
        TextBoxLogNo.Clear()
        TextBoxOthers.Clear()
        TextBoxSearchOffice.Clear()
        TextBoxSubject.Clear()
        CheckBoxForFiling.Checked = False
        CheckBoxOthers.Checked = False
    End Sub

#End Region

#Region "FormLoad"

    ''' <summary>
    ''' Starts on the document list with the free-text office input hidden.
    ''' </summary>
    Private Sub ForIndorsement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DisplayAllStep1Items()
        TextBoxOthers.Hide()
        ButtonAdd.Hide()
        Panel1.Show()
        Panel2.Hide()

    End Sub

#End Region

    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        SearchStep1Items()
    End Sub

    ''' <summary>
    ''' TransferText fills Panel2 before it is shown, so the detail view never appears with the
    ''' previous document's data.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        TransferText()
        Panel1.Hide()
        Panel2.Show()
    End Sub

    Private Sub ListViewListOfOffice_DoubleClick(sender As Object, e As EventArgs) Handles ListViewListOfOffice.DoubleClick
        AddSelectedOffice()
    End Sub

    Private Sub ListViewSelectedOffice_DoubleClick(sender As Object, e As EventArgs) Handles ListViewSelectedOffice.DoubleClick
        DeleteSelectedOffice()
    End Sub

    ''' <summary>
    ''' Clearing on uncheck stops hidden leftover text from being added later.
    ''' </summary>
    Private Sub CheckBoxOthers_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxOthers.CheckedChanged
        If CheckBoxOthers.Checked = True Then
            TextBoxOthers.Show()
            ButtonAdd.Show()
        Else
            TextBoxOthers.Hide()
            ButtonAdd.Hide()
            TextBoxOthers.Clear()
        End If
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Button_Add()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    ''' <summary>
    ''' LabelDateTime doubles as the value SaveToTable_docuLog stores as TimeStamp.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    ''' <summary>
    ''' Returns to the list without saving. Offices already deleted through DeleteSelectedOffice
    ''' stay deleted.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DisplayAllStep1Items()
        TextBoxOthers.Hide()
        ButtonAdd.Hide()
        Panel1.Show()
        Panel2.Hide()
    End Sub

    ''' <summary>
    ''' Resets the inputs and calls each of MainMenu's Count routines once the form closes.
    ''' </summary>
    Private Sub ForIndorsement_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        cleartext()
        MainMenu.CountForIndorsementItems()
        MainMenu.CountEAItems()
        MainMenu.CountDisseItems()
        MainMenu.CountCMSItems()
        MainMenu.CountArchivingItems()
        CheckBoxOthers.Checked = False
    End Sub

    ''' <summary>
    ''' Empties the list without reloading it. The next Timer2 refresh finds all three boxes empty
    ''' and reloads the full list.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub TextBoxSearchOffice_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSearchOffice.TextChanged
        SearchOffice()
    End Sub

    ''' <summary>
    ''' Once the countdown passes, it stops, reloads and starts a new 60-second countdown. If any
    ''' search box has text, it reruns that search, so a user filtering by subject keeps filtered
    ''' results instead of the full list.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Still counting down, so this tick does nothing.
        If TargetDT.Subtract(DateTime.Now).TotalMilliseconds > 0 Then

        Else
            Timer2.Stop()
            If TextBoxLogNo.Text <> "" OrElse TextBoxFromOffice.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                SearchStep1Items()
            Else
                DisplayAllStep1Items()
            End If
            Timer2.Enabled = True
            Timer()
        End If
    End Sub

End Class
End Namespace
