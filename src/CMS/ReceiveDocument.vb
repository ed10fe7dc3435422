' Logs a received document. It checks the required fields and asks for confirmation. Then it reads
' the next sequence number from the sys_sequence row with ID 1, inserts the record into
' table_receivedocu and a matching entry into table_doculog, and writes the incremented number
' back. All database steps share the CONNECTION, comm, Query and Reader objects, closing and
' reopening the connection each time. GetSequence must run before both inserts, because they reuse
' the log number it puts in LabelLogNo.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class ReceiveDocument

    ''' <summary>
    ''' Set by GetSequence to the stored SequenceNo plus one, then used by the insert and by
    ''' UpdateSequence.
    ''' </summary>
    Dim SeqNo As Integer
    Dim SeqYear As Integer
    Dim SeqName As String

    ''' <summary>
    ''' Reads the counter row without changing it; if no row matches, the fields keep their previous
    ''' values and the label is not updated.
    ''' </summary>
    Sub GetSequence()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM sys_sequence WHERE ID='1'"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            SeqYear = Reader("Seq_Year")
            ' Both SeqNo and the label get the incremented value, e.g. Seq_Year 7 and SequenceNo
            ' 41 give SeqNo 42 and a label of "7-42".
            SeqNo = Reader("SequenceNo") + 1
            LabelLogNo.Text = Reader("Seq_Year") & "-" & Reader("SequenceNo") + 1
            SeqName = Reader("Seq_Name")
        End While
    End Sub

    ''' <summary>
    ''' Saves SeqNo so the next GetSequence yields SeqNo + 1; it is called only after both inserts
    ''' have run.
    ''' </summary>
    Sub UpdateSequence()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "UPDATE sys_sequence SET SequenceNo = @seqno WHERE ID='1'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@seqno", SeqNo)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Each empty required field shows a message, moves focus to that box and stops before any
    ''' database work.
    ''' </summary>
    Sub ReceiveDocu()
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

        Dim result As DialogResult
        result = MessageBox.Show("Receive Document?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If result = Windows.Forms.DialogResult.Yes Then
            Try

                ' Only reads the number here; the counter is written after the inserts, so an
                ' exception before UpdateSequence leaves the counter unchanged.
                GetSequence()

                CONNECTION.Close()
                CONNECTION.Open()
                Query = "INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, DateReceived, ExecAxn, InternalRemarks, Status, Encoder, TimeStamp, TimeReceived, NameOfReceiver, SeqYear, SeqNo) VALUES (@seqname, @logno, @fromoffice, @subj, @datereceived, @exec, @remarks, @status, @encoder, @timestamp, @timereceived, @nameofreceiver, @seqyear, @seqno)"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@seqname", SeqName)
                comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
                comm.Parameters.AddWithValue("@fromoffice", TextBoxFrom.Text)
                comm.Parameters.AddWithValue("@subj", TextBoxSubject.Text)
                ' The date and time are stored as text in the same formats that
                ' ReceiveDocument_Load sets on the pickers.
                comm.Parameters.AddWithValue("@datereceived", DateTimePickerReceivedDate.Value.Date.ToString("MM/dd/yyyy"))
                comm.Parameters.AddWithValue("@exec", TextBoxExecAxn.Text)
                comm.Parameters.AddWithValue("@remarks", TextBoxInternalRemarks.Text)
                comm.Parameters.AddWithValue("@status", "Logged")
                comm.Parameters.AddWithValue("@encoder", MainMenu.LblWelcome.Text)
                comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text)
                comm.Parameters.AddWithValue("@timereceived", TimeInput.Value.ToString("hh:mm tt"))
                comm.Parameters.AddWithValue("@nameofreceiver", TextBoxNameOfReceiver.Text)
                comm.Parameters.AddWithValue("@seqyear", SeqYear)
                comm.Parameters.AddWithValue("@seqno", SeqNo)
                comm.ExecuteNonQuery()

                ' Must run before the fields are cleared, since it reads LabelLogNo, the receiver
                ' name and the remarks from the form.
                SaveToTable_docuLog()
                UpdateSequence()
                MessageBox.Show("Document Received")
                PrintNote_ReportViewer.ShowDialog()
                TextBoxSubject.Clear()
                TextBoxFrom.Clear()
                TextBoxExecAxn.Clear()
                LabelLogNo.Text = ""
                TextBoxNameOfReceiver.Clear()
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds a "Logged" history entry keyed by the same log name and number as the received-document
    ''' record.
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

    Private Sub ReceiveDocument_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePickerReceivedDate.CustomFormat = "MM/dd/yyyy"
        DateTimePickerReceivedDate.Format = DateTimePickerFormat.Custom

        TimeInput.CustomFormat = "hh:mm tt"
        TimeInput.Format = DateTimePickerFormat.Custom
        TimeInput.ShowUpDown = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' This label text becomes the stored timestamp in both inserts.
        LabelDateTime.Text = Date.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ReceiveDocu()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recounts the main menu's item totals so they include any document logged on this form.
    ''' </summary>
    Private Sub ReceiveDocument_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        MainMenu.CountForIndorsementItems()
        MainMenu.CountEAItems()
        MainMenu.CountDisseItems()
        MainMenu.CountCMSItems()
        MainMenu.CountArchivingItems()
    End Sub
End Class
End Namespace
