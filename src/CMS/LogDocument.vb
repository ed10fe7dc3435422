' Logs a received internal communication and routes it to one or more destination offices. On
' save, the form reads the next log number from a sequence row and writes a main record, then a
' document-log record, then one pending destination row per selected office. Finally it stores the
' incremented number back. The fields filled by GetSequence and the log-number label are shared
' state that every later save step reads, so GetSequence must run first. Destinations come from
' the office list by double-click, or from free text when the Others box is checked.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class LogDocument
    ''' <summary>
    ''' The next sequence number to use, set by GetSequence and written back by UpdateSequence.
    ''' </summary>
    Dim SeqNo As Integer
    ''' <summary>
    ''' Year and name from the same sequence row, copied into the inserted records.
    ''' </summary>
    Dim SeqYear As Integer
    Dim SeqName As String

    ''' <summary>
    ''' Loads sequence row ID 2 into the fields and the label. For example, a stored SequenceNo of
    ''' 41 gives SeqNo 42 and a label of "42-" followed by Seq_Year. If several rows match, the last
    ''' one read wins. If none match, the fields and label keep their earlier values.
    ''' </summary>
    Sub GetSequence()
        ' Close then reopen the shared connection so that a reader left open by an earlier query
        ' does not block this command.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM sys_sequence WHERE ID='2'"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader()

        Do While Reader.Read
            SeqYear = Reader.Item("Seq_Year")
            SeqNo = Reader.Item("SequenceNo") + 1
            LabelLogNo.Text = Reader.Item("SequenceNo") + 1 & "-" & Reader.Item("Seq_year")
            SeqName = Reader.Item("Seq_Name")
        Loop
    End Sub

    ''' <summary>
    ''' Stores SeqNo as the row's new SequenceNo, so the next GetSequence yields one higher. It
    ''' relies on GetSequence having run earlier in the same save.
    ''' </summary>
    Sub UpdateSequence()
        CONNECTION.Close()
        CONNECTION.Open()

        Query = "UPDATE sys_sequence SET SequenceNo = @seqno WHERE ID='2'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@seqno", SeqNo.ToString())
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Rebuilds the office picker, with the ID as item text and the office name as the second
    ''' column, which the duplicate checks compare.
    ''' </summary>
    Sub DisplayOfficeList()
        ListViewListOfOffice.Items.Clear()

        CONNECTION.Close()
        CONNECTION.Open()

        Query = "SELECT * FROM table_destinationoffice"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader()
        While Reader.Read

            With ListViewListOfOffice

                Dim LV = .Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                LV.SubItems.Add(Convert.ToString(Reader.Item("OfficeName") & ""))

            End With
        End While
    End Sub

    ''' <summary>
    ''' Validates in a fixed order and stops at the first gap, focusing that field. The destination
    ''' list is checked before any text box.
    ''' </summary>
    Sub SaveTransaction()
        If ListViewSelectedOffice.Items.Count = 0 Then
            MessageBox.Show("Please specify document destination")
            Exit Sub
        ElseIf TextBoxTitle.Text = "" Then
            MessageBox.Show("Please specify Title of Communication")
            TextBoxTitle.Focus()
            Exit Sub
        ElseIf TextBoxSubject.Text = "" Then
            MessageBox.Show("Please specify Subject of Communication")
            TextBoxSubject.Focus()
            Exit Sub
        ElseIf TextBoxNameOfReceiver.Text = "" Then
            MessageBox.Show("Please specify Name of Receiver")
            TextBoxNameOfReceiver.Focus()
            Exit Sub
        End If

        Dim result As DialogResult = MessageBox.Show("Log Communication?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result = DialogResult.Yes Then
            Try
                ' Must run before the inserts, because they read SeqName, SeqNo and LabelLogNo.
                GetSequence()
                CONNECTION.Close()
                CONNECTION.Open()

                Query = "INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, DateReceived, TimeReceived, NameOfReceiver, InternalRemarks, Status, Encoder, TimeStamp, SeqYear, SeqNo) VALUES (@logname, @logno, @docutitle, @docsubject, @datereceived, @timereceived, @nameofreceiver, @remarks, @status, @encoder, @timestamp, @seqyear, @seqno)"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@logname", SeqName)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.Parameters.AddWithValue("@docutitle", TextBoxTitle.Text)
                comm.Parameters.AddWithValue("@docsubject", TextBoxSubject.Text)
                ' Date and time are stored as formatted strings, matching the formats the pickers
                ' display.
                comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                comm.Parameters.AddWithValue("@remarks", TextBoxInternalRemarks.Text)
                comm.Parameters.AddWithValue("@status", "Logged")
                comm.Parameters.AddWithValue("@encoder", MainMenu.LblWelcome.Text)
                ' The timestamp is whatever Timer1 last wrote to the label, not the time of this
                ' call.
                comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text)
                comm.Parameters.AddWithValue("@seqyear", SeqYear)
                comm.Parameters.AddWithValue("@seqno", SeqNo)
                comm.ExecuteNonQuery()

                ' If any step here throws, the later steps are skipped: the sequence is not
                ' advanced and the form is not cleared.
                SaveToTable_docuLog()
                SaveToDestinationLog()
                ' The sequence is advanced only after every insert has succeeded.
                UpdateSequence()
                MessageBox.Show("Document Received")

                TextBoxTitle.Clear()
                TextBoxSubject.Clear()
                TextBoxNameOfReceiver.Clear()
                TextBoxInternalRemarks.Clear()
                LabelLogNo.Text = ""
                ListViewSelectedOffice.Items.Clear()

            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds the audit entry for this log number, using the receiver and remarks already entered for
    ''' the main record.
    ''' </summary>
    Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()

        Query = "INSERT INTO table_doculog (LogName, LogNo, ReceivedBy, TimeStamp, Status, Remarks) VALUES (@seqname, @logno, @receivedby, @timestamp, @status, @remarks)"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@seqname", SeqName)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.Parameters.AddWithValue("@receivedby", TextBoxNameOfReceiver.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text)
        comm.Parameters.AddWithValue("@status", "Logged")
        comm.Parameters.AddWithValue("@remarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Makes one pending destination row per selected office, keyed by office name and log number.
    ''' Reselecting an office that already has a row for this number adds nothing.
    ''' </summary>
    Sub SaveToDestinationLog()
        For Each item As ListViewItem In ListViewSelectedOffice.Items
            CONNECTION.Close()
            CONNECTION.Open()

            'CHECK IF RECEIVING OFFICE ALREADY EXIST
            Query = "SELECT * FROM table_documentdestinationlog WHERE OfficeDestination = @officedes AND LogNo = @logno AND LogName = 'INTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            ' The office name in column 1 is used here, not the ID in the item text.
            comm.Parameters.AddWithValue("@officedes", item.SubItems(1).Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            Reader = comm.ExecuteReader

            If Reader.HasRows Then
                'IF RECEIVING OFFICE ALREADY EXIST
            Else

                ' Reopening also discards the reader from the existence check.
                CONNECTION.Close()
                CONNECTION.Open()

                Query = "INSERT INTO table_documentdestinationlog (LogNo, OfficeDestination, Status, LogName, DateReceived, TimeReceived, NameOfReceiver, NameOfMessenger) VALUES (@logno, @officeD, 'Pending', 'INTERNALLogNo', '', '', '', '')"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.Parameters.AddWithValue("@officeD", item.SubItems(1).Text)
                comm.ExecuteNonQuery()

            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds a free-text office typed into the Others box. Its ID column is the list count before
    ''' adding, so with two offices already listed the new item shows "2".
    ''' </summary>
    Sub Button_Add()
        If TextBoxOthers.Text = "" Then
            MessageBox.Show("This field cannot be empty.")
            TextBoxOthers.Focus()
            Exit Sub
        End If

        Dim selected_itemcount As Integer = ListViewSelectedOffice.Items.Count
        Dim selected_item As String = TextBoxOthers.Text
        Dim newItem As ListViewItem

        Dim ifExist As Boolean = False

        For Each item As ListViewItem In ListViewSelectedOffice.Items

            ' Duplicates are matched on the exact office-name text, so differently cased names
            ' count as different offices.
            If selected_item = item.SubItems(1).Text Then
                ifExist = True
                Exit For
            End If

        Next

        If Not (ifExist) Then
            newItem = ListViewSelectedOffice.Items.Add(Convert.ToString(selected_itemcount & ""))
            newItem.SubItems.Add(Convert.ToString(selected_item & ""))

            TextBoxOthers.Clear()
            TextBoxOthers.Focus()
        Else
            MessageBox.Show("Item already exist")
        End If
    End Sub

    ''' <summary>
    ''' Copies the first selected row of the office picker into the destination list. Its ID text is
    ''' converted to Integer and then back to text.
    ''' </summary>
    Sub AddSelectedOffice()
        Dim ifExist As Boolean = False
        Dim selected_id As Integer = ListViewListOfOffice.SelectedItems.Item(0).Text
        Dim selected_item As String = ListViewListOfOffice.SelectedItems.Item(0).SubItems(1).Text
        Dim newItem As ListViewItem

        For Each item As ListViewItem In ListViewSelectedOffice.Items

            If selected_item = item.SubItems(1).Text Then
                ifExist = True
                Exit For
            End If

        Next

        If Not (ifExist) Then
            newItem = ListViewSelectedOffice.Items.Add(Convert.ToString(selected_id & ""))
            newItem.SubItems.Add(Convert.ToString(selected_item & ""))
        Else
            MessageBox.Show("Item already exist")
        End If
    End Sub

    ''' <summary>
    ''' Sets the picker formats that the save routine's ToString formats mirror, hides the free-text
    ''' entry until Others is checked, and loads the offices.
    ''' </summary>
    Private Sub LogDocument_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom
        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
        TimeInput.ShowUpDown = True

        TextBoxOthers.Hide()
        ButtonAdd.Hide()

        DisplayOfficeList()
    End Sub

    ''' <summary>
    ''' Unchecking also clears any typed text, so a hidden value cannot be added later.
    ''' </summary>
    Private Sub CheckBoxOthers_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxOthers.CheckedChanged
        If CheckBoxOthers.Checked Then
            TextBoxOthers.Show()
            ButtonAdd.Show()
        Else
            TextBoxOthers.Hide()
            ButtonAdd.Hide()
            TextBoxOthers.Clear()
        End If
    End Sub

    Private Sub ButtonAdd_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAdd.Click
        Button_Add()
    End Sub

    ''' <summary>
    ''' Keeps LabelDateTime current, because it supplies the timestamp written by both insert
    ''' routines.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        SaveTransaction()
    End Sub

    Private Sub ListViewListOfOffice_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListViewListOfOffice.DoubleClick
        AddSelectedOffice()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refreshes the main menu's counts so they include anything logged while this form was open.
    ''' </summary>
    Private Sub LogDocument_FormClosed(sender As Object, e As System.EventArgs) Handles MyBase.FormClosed
        MainMenu.IC_CountDisseItems()
        MainMenu.IC_CountCMSItems()
        MainMenu.IC_CountArchivingItems()
    End Sub

    ''' <summary>
    ''' Double-clicking removes the selected destinations, so they are left out of the destination
    ''' log on save.
    ''' </summary>
    Private Sub ListViewSelectedOffice_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListViewSelectedOffice.DoubleClick
        For Each itm As ListViewItem In ListViewSelectedOffice.SelectedItems
            ListViewSelectedOffice.Items.Remove(itm)
        Next
    End Sub
End Class
End Namespace
