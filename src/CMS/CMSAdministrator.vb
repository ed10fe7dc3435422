' Lists received external documents whose status is SENT or ForCompletion, shows the routing
' entries of the one the user opens, and marks it COMPLETED once no routing entry is still
' Pending. Panel1 holds the searchable list and Panel2 holds the detail view. Transfertxt must run
' before the detail methods, because they all read the log number from LabelLogNo. Every query
' first closes and then reopens the shared CONNECTION and reuses the shared comm and Reader.
' Timer2 reloads the list about every sixty seconds and keeps any search filters the user has
' typed.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class CMSAdministrator

    ''' <summary>
    ''' Length of the auto-refresh period; Timer adds it to the current time to set TargetDT.
    ''' </summary>
    Dim CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    Dim TargetDT As DateTime
    ''' <summary>
    ''' Holds the ID column of the row last opened by Transfertxt.
    ''' </summary>
    Dim ItemID As String

    ''' <summary>
    ''' Reloads ListView1 with the columns ID, LogNo, FromOffice, subject, received date-time and
    ''' remarks, in that order; Transfertxt reads sub-items 1 to 4 by these positions.
    ''' </summary>
    Public Sub DisplayAllStep5Items()
        ListView1.Items.Clear()

        ' Closing first means Open never runs on a connection that is already open, and it also
        ' ends any reader left open by an earlier query on this connection.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE (Status = 'SENT' or Status = 'ForCompletion') AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader

        Dim Lvdata As ListViewItem

        While Reader.Read
            ' Appending "" turns a NULL column into empty text before it is converted.
            Lvdata = ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
            ' The separate date and time columns are joined with a space into one display column.
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))

        End While

    End Sub

    ''' <summary>
    ''' Same filter as DisplayAllStep5Items, plus prefix matching on three fields. Each box gets "%"
    ''' appended, so an empty box matches every row; typing "12" matches LogNo "123" but not "012".
    ''' </summary>
    Public Sub SearchStep5Items()
        ListView1.Items.Clear()

        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND (Status = 'SENT' or Status = 'ForCompletion') AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@fromoffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader

        Dim Lvdata As ListViewItem

        While Reader.Read
            Lvdata = ListView1.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
            Lvdata.SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
        End While

    End Sub

    ''' <summary>
    ''' Needs a selected row, because SelectedItems(0) throws when nothing is selected. The labels
    ''' are filled before DisplayDocuRoute runs, because that method searches by LabelLogNo.
    ''' </summary>
    Public Sub Transfertxt()
        ItemID = ListView1.SelectedItems(0).Text
        LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems(0).SubItems(4).Text

        DisplayDocuRoute()

        Panel1.Hide()
        Panel2.Show()
    End Sub

    ''' <summary>
    ''' LIKE is given no wildcard here, so it acts as an exact match on the log number unless the
    ''' number itself contains % or _. Column 1 holds the destination office, which
    ''' SaveButton_TagComplete and ReceiveItemTransferTxt read.
    ''' </summary>
    Public Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()

        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader

        Dim lvdatas As ListViewItem

        While Reader.Read
            lvdatas = ListViewSelectedOffice.Items.Add(Convert.ToString(Reader.Item("ID") & ""))
            lvdatas.SubItems.Add(Convert.ToString(Reader.Item("OfficeDestination") & ""))
            lvdatas.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
            lvdatas.SubItems.Add(Convert.ToString(Reader.Item("NameOfReceiver") & ""))
            lvdatas.SubItems.Add(Convert.ToString(Reader.Item("NameOfMessenger") & ""))
            lvdatas.SubItems.Add(Convert.ToString(Reader.Item("Status") & ""))
        End While
    End Sub

    ''' <summary>
    ''' For each routing row shown, looks for a Pending record for that office. The first hit shows
    ''' a message and returns before anything is updated. With an empty routing list, the loop is
    ''' skipped and the confirmation appears at once.
    ''' </summary>
    Public Sub SaveButton_TagComplete()
        For Each item As ListViewItem In ListViewSelectedOffice.Items

            CONNECTION.Close()
            CONNECTION.Open()
            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @officedes AND Status = 'Pending' AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@officedes", item.SubItems(1).Text)
            Reader = comm.ExecuteReader

            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as completed")
                Exit Sub
            End If
        Next

        Dim Result As DialogResult

        Result = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS COMPLETED?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        ' After the user answers Yes, the steps run in this order: update the main record's status
        ' and remarks, write the log row, mark every destination row COMPLETED, then reload the
        ' list and return to Panel1. The label and remarks box are not cleared until after these
        ' steps have read them.
        If Result = System.Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'COMPLETED' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()
            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS COMPLETE")

            Me.SaveToTable_docuLog()
            TagCompleteDocuDest()

            ListViewSelectedOffice.Items.Clear()

            DisplayAllStep5Items()

            Panel1.Show()
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Marks every routing row for the log number as COMPLETED, whatever its current status, not
    ''' only the Pending ones.
    ''' </summary>
    Public Sub TagCompleteDocuDest()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "Update table_documentdestinationlog SET Status = 'COMPLETED' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Adds a COMPLETED log entry. ReceivedBy is the text of MainMenu's welcome label. TimeStamp is
    ''' LabelDateTime's text in the Timer1 format "MM/dd/yyyy, hh:mm tt", so it is stored as text to
    ''' the minute.
    ''' </summary>
    Public Sub SaveToTable_docuLog()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'COMPLETED', @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Starts the countdown: a 10 ms tick, with the target set to now plus CountDownFrom. Each
    ''' Timer2 tick checks whether the target has passed.
    ''' </summary>
    Sub Timer()
        Timer2.Interval = 10
        TargetDT = Date.Now.Add(CountDownFrom)
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Needs a selected routing row. That row's office fills the route label, and the dialog opens
    ''' modally, so this method returns only after CompleteItem closes.
    ''' </summary>
    Public Sub ReceiveItemTransferTxt()
        With CompleteItem
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelOriginationOffice.Text = LabelOriginatingOffice.Text
            .LabelSubject.Text = LabelSubject.Text
            .LabelRoute.Text = ListViewSelectedOffice.SelectedItems(0).SubItems(1).Text
        End With
        CompleteItem.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same dialog, but uses the fixed route text "Receive All Items" instead of a
    ''' selected office.
    ''' </summary>
    Public Sub ReceiveAllItemTransferTxt()
        With CompleteItem
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelOriginationOffice.Text = LabelOriginatingOffice.Text
            .LabelSubject.Text = LabelSubject.Text
            .LabelRoute.Text = "Receive All Items"
        End With
        CompleteItem.ShowDialog()
    End Sub

    Private Sub CMSAdministrator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep5Items()
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        SearchStep5Items()
    End Sub

    ''' <summary>
    ''' Keeps LabelDateTime current; SaveToTable_docuLog stores this text as the timestamp.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Transfertxt()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveButton_TagComplete()
    End Sub

    ''' <summary>
    ''' Goes back from the detail panel to a freshly reloaded list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()
        DisplayAllStep5Items()
    End Sub

    ''' <summary>
    ''' Recounts MainMenu's item totals, since actions taken on this form can change them.
    ''' </summary>
    Private Sub CMSAdministrator_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        MainMenu.CountForIndorsementItems()
        MainMenu.CountEAItems()
        MainMenu.CountDisseItems()
        MainMenu.CountCMSItems()
        MainMenu.CountArchivingItems()
    End Sub

    ''' <summary>
    ''' Empties only the filter boxes and the list without querying. The list stays empty until the
    ''' next search or auto-refresh, which then loads every row because the boxes are empty.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()

        ListView1.Items.Clear()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing until TargetDT has passed. It then stops the timer, reloads with the search if
    ''' any filter box has text or with the full list otherwise, and calls Timer to set the next
    ''' target about sixty seconds ahead.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If TargetDT.Subtract(Date.Now).TotalMilliseconds > 0 Then
        Else
            Timer2.Stop()
            If TextBoxLogNo.Text <> "" OrElse TextBoxFromOffice.Text <> "" OrElse TextBoxSubject.Text <> "" Then
                SearchStep5Items()
            Else
                DisplayAllStep5Items()
            End If
            Timer2.Enabled = True
            Timer()
        End If
    End Sub

    Private Sub ButtonReceiveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceiveAll.Click
        ReceiveAllItemTransferTxt()
    End Sub

    Private Sub ListViewSelectedOffice_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewSelectedOffice.DoubleClick
        ReceiveItemTransferTxt()
    End Sub
End Class
End Namespace
