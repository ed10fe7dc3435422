' Lists externally logged documents whose status is Signed, lets the user open one to view its
' routing, and tags it SENT once none of its route offices is still Pending. Rows flow from
' DisplayAllStep4Items or SearchStep4Items into ListView1, then Transfertxt copies the chosen row
' into the labels on Panel2 and loads its route, and MarkedDocuAsSent checks that route, updates
' the record, writes a log entry and returns to the list. All queries share the outside
' CONNECTION, Query, comm and Reader, so each method closes and reopens the connection before
' running its own command. Timer2 reloads the list every 60 seconds unless ShowingFiltered is set.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class Disseminations
    'VARIABLE DECLARATIONS

    Private ItemID As String
    ''' <summary>
    ''' Length of each auto-refresh cycle; Timer() adds it to the current time to get TargetDT.
    ''' </summary>
    Private CountDownFrom As TimeSpan = TimeSpan.FromSeconds(60)
    ''' <summary>
    ''' Moment the current countdown ends; Timer2_Tick compares it with the current time on every
    ''' tick.
    ''' </summary>
    Private TargetDT As DateTime
    ''' <summary>
    ''' True while ListView1 shows search results or was cleared, so Timer2 leaves it as it is.
    ''' </summary>
    Private ShowingFiltered As Boolean

    'FUNCTIONS
    Sub DisplayAllStep4Items()
        ' Clearing first and resetting ShowingFiltered lets Timer2 resume automatic reloads of
        ' this unfiltered list.
        ListView1.Items.Clear()
        ShowingFiltered = False

        'DATABASE CONNECTION BEGINS
        CONNECTION.Close()
        ' Closing before opening drops any reader still open from an earlier query, since the
        ' shared connection serves one reader at a time.
        CONNECTION.Open()

        Query = "SELECT * FROM table_receivedocu WHERE Status = 'Signed' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader

        Do While (Reader.Read = True)
            With ListView1
                ' Appending "" turns a NULL column into an empty string. The column order set here
                ' (ID, LogNo, FromOffice, LetterSubject, date and time, InternalRemarks) is what
                ' Transfertxt relies on when it reads SubItems 1 to 4.
                Dim item As ListViewItem = .Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
                ' Date and time are joined with one space into a single column.
                item.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                item.SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        Loop

    End Sub

    Sub SearchStep4Items()
        ListView1.Items.Clear()
        ' Marks the list as filtered so the Timer2 refresh does not replace the search results
        ' with the full list.
        ShowingFiltered = True

        'DATABASE CONNECTION BEGINS
        CONNECTION.Close()
        CONNECTION.Open()

        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @logno AND FromOffice LIKE @fromoffice AND LetterSubject LIKE @subject AND Status = 'Signed' AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' Each box is used as a prefix: typing "EX-1" becomes "EX-1%" and matches "EX-12" or
        ' "EX-105". An empty box becomes "%", which matches every non-NULL value, so blank fields
        ' do not narrow the search.
        comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
        comm.Parameters.AddWithValue("@fromoffice", TextBoxFromOffice.Text & "%")
        comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
        Reader = comm.ExecuteReader

        Do While (Reader.Read = True)
            With ListView1
                Dim item As ListViewItem = .Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("LogNo") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("FromOffice") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("LetterSubject") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                item.SubItems.Add(Convert.ToString(Reader.Item("InternalRemarks") & ""))
            End With
        Loop

    End Sub

    Sub Transfertxt()
        ' Needs a selected row; a double-click selects the clicked row first. The subitem indexes
        ' follow the column order built by the list methods.
        ItemID = ListView1.SelectedItems.Item(0).Text
        LabelLogNo.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
        LabelOriginatingOffice.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
        LabelSubject.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
        LabelDateReceived.Text = ListView1.SelectedItems.Item(0).SubItems(4).Text

        ' LabelLogNo must be set before this call, because DisplayDocuRoute reads it as its
        ' filter.
        DisplayDocuRoute()

        ' Panel1 holds the list and Panel2 the detail view; only one is shown at a time.
        Panel1.Hide()
        Panel2.Show()
    End Sub

    Sub DisplayDocuRoute()
        ListViewSelectedOffice.Items.Clear()

        'DATABASE CONNECTION BEGINS
        CONNECTION.Close()
        CONNECTION.Open()

        Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo' ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        ' No wildcard is added here, so LIKE matches the log number exactly unless the text itself
        ' holds % or _.
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
        Reader = comm.ExecuteReader

        Do While (Reader.Read = True)
            With ListViewSelectedOffice
                ' Route columns are ID, OfficeDestination, date and time, receiver, messenger and
                ' Status. Index 1, the office, is what the send check and ReceiveItemTransferTxt
                ' read.
                Dim item As ListViewItem = .Items.Add(Convert.ToString(Reader.Item("ID") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("OfficeDestination") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("DateReceived") & " " & Reader.Item("TimeReceived")))
                item.SubItems.Add(Convert.ToString(Reader.Item("NameOfReceiver") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("NameOfMessenger") & ""))
                item.SubItems.Add(Convert.ToString(Reader.Item("Status") & ""))
            End With
        Loop

    End Sub

    Sub ReceiveItemTransferTxt()
        'SENDS ROUTE INFO TO ITEMRECEIVED FORM
        Try
            'SENDS LOG NO REFERENCE TO ITEMRECEIVED FORM
            With ItemReceived
                .LabelLogNo.Text = LabelLogNo.Text
                .LabelOriginationOffice.Text = LabelOriginatingOffice.Text
                .LabelSubject.Text = LabelSubject.Text
                ' Throws if no route row is selected; the Catch below shows the exception text
                ' instead of ending the program.
                .LabelRoute.Text = ListViewSelectedOffice.SelectedItems.Item(0).SubItems(1).Text
            End With
            ' Modal, so this method returns only after ItemReceived is closed.
            ItemReceived.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Sub MarkedDocuAsSent()
        'CHECK IF ALL COMMUNICATIONS COMMITED IN THE ROUTE HAVE BEEN MARKED AS SENT
        For Each item As ListViewItem In ListViewSelectedOffice.Items
            'DATABASE CONNECTION BEGINS
            CONNECTION.Close()
            ' The check runs one query per route row. The first office that still has a Pending
            ' row stops the method before the user is asked anything, and an empty route list goes
            ' straight to the confirmation.
            CONNECTION.Open()

            Query = "SELECT * FROM table_documentdestinationlog WHERE LogNo LIKE @logno AND OfficeDestination LIKE @officed AND Status = 'Pending' AND LogName = 'EXTERNALLogNo'"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.Parameters.AddWithValue("@officed", item.SubItems(1).Text)

            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                MessageBox.Show("There are still communications in LOG NUMBER: " & LabelLogNo.Text & " not marked as sent")
                Exit Sub
            End If
        Next

        Dim dialg As DialogResult
        ' Answering No leaves the data unchanged and keeps Panel2 open.
        dialg = MessageBox.Show("TAG LOG NUMBER: " & LabelLogNo.Text & " AS SENT?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If dialg = Windows.Forms.DialogResult.Yes Then

            'DATABASE CONNECTION BEGINS
            CONNECTION.Close()
            CONNECTION.Open()

            'UPDATES INTERNAL REMARKS AND TAGS THIS TABLE AS SENT
            Query = "Update table_receivedocu SET InternalRemarks = @intremarks, Status = 'SENT' WHERE LogNo LIKE @logno AND LogName = 'EXTERNALLogNo'"
            ' Setting Status to SENT removes the record from the Signed list, so the reload below
            ' no longer shows it.
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@logno", LabelLogNo.Text)
            comm.ExecuteNonQuery()

            MessageBox.Show("LOG NUMBER: " & LabelLogNo.Text & " IS NOW TAGGED AS SENT")

            ' The log row is written after the status update, reusing the same remarks and log
            ' number.
            SaveToTable_docuLog()

            ListViewSelectedOffice.Items.Clear()
            ' Reloads the unfiltered list and resets ShowingFiltered, then returns to the list
            ' view.
            DisplayAllStep4Items()

            Panel1.Show()
            Panel2.Hide()
            Exit Sub

        End If

    End Sub

    Sub SaveToTable_docuLog()
        'DATABASE CONNECTION BEGINS
        CONNECTION.Close()
        CONNECTION.Open()

        Query = "INSERT INTO table_doculog (LogNo, ReceivedBy, TimeStamp, Status, Remarks, LogName) VALUES (@logno, @receivedby, @timestamp, 'SENT', @intremarks, 'EXTERNALLogNo')"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@logno", LabelLogNo.Text.Trim)
        ' ReceivedBy is whatever text the main menu's welcome label shows at this moment.
        comm.Parameters.AddWithValue("@receivedby", MainMenu.LblWelcome.Text)
        ' The timestamp is stored as the text Timer1 last put in LabelDateTime, in MM/dd/yyyy,
        ' hh:mm tt form with a 12-hour clock.
        comm.Parameters.AddWithValue("@timestamp", LabelDateTime.Text.Trim)
        comm.Parameters.AddWithValue("@intremarks", TextBoxInternalRemarks.Text)
        comm.ExecuteNonQuery()

    End Sub

    Sub ReceiveAllItemTransferTxt()
        'SENDS LOG NO REFERENCE TO ITEMRECEIVED FORM
        With ItemReceived
            .LabelLogNo.Text = LabelLogNo.Text
            .LabelOriginationOffice.Text = LabelOriginatingOffice.Text
            .LabelSubject.Text = LabelSubject.Text
            ' A fixed text takes the place of a single office, so no route row needs to be
            ' selected.
            .LabelRoute.Text = "Receive All Items"
        End With
        ItemReceived.ShowDialog()
    End Sub

    'TIMER FOR TIME 
    Sub Timer()

        ' Ticks every 10 ms only to check the deadline. With a start at 0 s, the ticks keep
        ' failing the check until 60 s have passed, and then Timer2_Tick reloads the list.
        Timer2.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer2.Start()

    End Sub


    'BUTTONS
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the clock label that SaveToTable_docuLog stores as the log timestamp.
        LabelDateTime.Text = Date.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub Disseminations_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Panel1.Show()
        Panel2.Hide()

        ' Opens on the full list with auto-refresh enabled.
        DisplayAllStep4Items()
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        SearchStep4Items()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        ' Opens the detail view for the row that was double-clicked.
        Transfertxt()
    End Sub

    Private Sub ListViewSelectedOffice_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewSelectedOffice.DoubleClick
        ReceiveItemTransferTxt()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Runs the pending check and the tagging on the open log number.
        MarkedDocuAsSent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Show()
        Panel2.Hide()

        ' Returning from the detail view also clears any search filter, because
        ' DisplayAllStep4Items resets ShowingFiltered.
        DisplayAllStep4Items()
    End Sub

    Private Sub Disseminations_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Refreshes the main menu's counters so its totals reflect any records tagged while this
        ' form was open.
        MainMenu.CountForIndorsementItems()
        MainMenu.CountEAItems()
        MainMenu.CountDisseItems()
        MainMenu.CountCMSItems()
        MainMenu.CountArchivingItems()
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ListView1.Items.Clear()
        ' Setting the flag keeps the emptied list empty instead of letting the next refresh fill
        ' it again.
        ShowingFiltered = True
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonReceiveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceiveAll.Click
        ' Opens ItemReceived for the whole log number rather than for one office.
        ReceiveAllItemTransferTxt()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'Sets the Time to TimeSpan minus the DateTime
        Dim TimeLeft = TargetDT.Subtract(DateTime.Now)

        ' TargetDT starts at DateTime.MinValue, so the first tick after load refreshes at once and
        ' then starts the 60-second cycle. The list is not reloaded while it shows search results
        ' or was cleared.
        If TimeLeft.TotalMilliseconds > 0 Then
        Else
            'Stops the timer from running.
            Timer2.Stop()
            ' refresh data
            If Not ShowingFiltered Then DisplayAllStep4Items()

            ' After the stop, the timer is re-enabled and Timer() sets a new target 60 seconds
            ' ahead, which starts the next cycle.
            Timer2.Enabled = True
            Timer()
        End If
    End Sub
End Class
End Namespace
