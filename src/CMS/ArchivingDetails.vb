' A Windows form that lists rows from table_archiving in ListView1, narrows them by prefix matches
' on log number, document type, subject and shelf number with an optional date range, and lets the
' user edit one row's shelf number and remarks. Double-clicking a row runs TransferText, which
' copies the row into the edit panel (Panel2) and keeps its ID in ItemID. UpdateArchive then
' writes the edit back by that ID and reloads the full list. Every query uses the shared
' CONNECTION, Query, comm and Reader, and closes and reopens the connection before each command.
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class ArchivingDetails
    ''' <summary>
    ''' Holds the ID text of the row last opened by TransferText. UpdateArchive uses it as the WHERE
    ''' key, so it must be set before a save.
    ''' </summary>
    Dim ItemID As String
    Public Sub DisplayAllArchive()

        ListView1.Items.Clear()
        ' Closing first discards any Reader left open by an earlier call, since a MySQL connection
        ' can carry only one open reader.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_archiving ORDER BY ID"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        While Reader.Read
            ' Column order is ID, then sub-items 1 to 6: LogNo, DocType, Subject, date and time,
            ' ShelfNo and Remarks. TransferText reads these by index. Concatenating "" turns a
            ' DBNull field into an empty string instead of throwing.
            With ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
                .SubItems.Add(Convert.ToString(Reader("DocType") & ""))
                .SubItems.Add(Convert.ToString(Reader("Subject") & ""))
                ' DateStamp and TimeStamp are shown as one column, joined by a space.
                .SubItems.Add(Convert.ToString(Reader("DateStamp") & " " & Reader("TimeStamp")))
                .SubItems.Add(Convert.ToString(Reader("ShelfNo") & ""))
                .SubItems.Add(Convert.ToString(Reader("Remarks") & ""))

            End With
        End While
    End Sub
    Public Sub SearchArchive()

        If CheckBoxFilterByDate.Checked = True Then
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            ' DateStamp is stored as month/day/year text, so STR_TO_DATE parses it before BETWEEN
            ' compares, and both ends of the range are included. HAVING without GROUP BY acts here
            ' as an extra row filter on the prefix conditions.
            Query = "SELECT * FROM table_archiving WHERE STR_TO_DATE(DateStamp, '%m/%d/%Y') BETWEEN @datefrom AND @dateto HAVING LogNo LIKE @logno AND DocType LIKE @doctype AND Subject LIKE @subject AND ShelfNo LIKE @shelfno ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            ' .Date drops the picker's time of day, so each bound is midnight of the picked day.
            comm.Parameters.AddWithValue("@datefrom", DateTimePickerFROM.Value.Date)
            comm.Parameters.AddWithValue("@dateto", DateTimePickerTO.Value.Date)
            ' Each filter is the typed text plus "%", which makes it a prefix match. For example,
            ' "12" matches "12", "123" and "12-A". An empty box becomes "%", which matches any
            ' non-null value. A % or _ typed by the user also acts as a wildcard.
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            ' The TextBoxFromOffice box supplies the DocType filter.
            comm.Parameters.AddWithValue("@doctype", TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
            comm.Parameters.AddWithValue("@shelfno", TextBoxShelfNo.Text & "%")
            Reader = comm.ExecuteReader
            ' The list was already cleared, so an empty result leaves it blank and only the
            ' message appears.
            If Reader.HasRows = True Then
                While Reader.Read
                    With ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
                        .SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
                        .SubItems.Add(Convert.ToString(Reader("DocType") & ""))
                        .SubItems.Add(Convert.ToString(Reader("Subject") & ""))
                        .SubItems.Add(Convert.ToString(Reader("DateStamp") & " " & Reader("TimeStamp")))
                        .SubItems.Add(Convert.ToString(Reader("ShelfNo") & ""))
                        .SubItems.Add(Convert.ToString(Reader("Remarks") & ""))

                    End With
                End While
            Else
                MessageBox.Show("No Records Found")
                Exit Sub
            End If
        Else
            ListView1.Items.Clear()
            CONNECTION.Close()
            CONNECTION.Open()
            ' This is the same prefix filtering as the dated branch, but with no date range.
            Query = "SELECT * FROM table_archiving WHERE LogNo LIKE @logno AND DocType LIKE @doctype AND Subject LIKE @subject AND ShelfNo LIKE @shelfno ORDER BY ID"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@logno", TextBoxLogNo.Text & "%")
            comm.Parameters.AddWithValue("@doctype", TextBoxFromOffice.Text & "%")
            comm.Parameters.AddWithValue("@subject", TextBoxSubject.Text & "%")
            comm.Parameters.AddWithValue("@shelfno", TextBoxShelfNo.Text & "%")
            Reader = comm.ExecuteReader
            If Reader.HasRows = True Then
                While Reader.Read
                    With ListView1.Items.Add(Convert.ToString(Reader("ID") & ""))
                        .SubItems.Add(Convert.ToString(Reader("LogNo") & ""))
                        .SubItems.Add(Convert.ToString(Reader("DocType") & ""))
                        .SubItems.Add(Convert.ToString(Reader("Subject") & ""))
                        .SubItems.Add(Convert.ToString(Reader("DateStamp") & " " & Reader("TimeStamp")))
                        .SubItems.Add(Convert.ToString(Reader("ShelfNo") & ""))
                        .SubItems.Add(Convert.ToString(Reader("Remarks") & ""))

                    End With
                End While
            Else
                MessageBox.Show("No Records Found")
            End If
        End If


    End Sub
    Sub TransferText()
        Try
            ' SelectedItems(0) throws when no row is selected. The Catch then shows the exception
            ' text and the panels stay as they were. Sub-item 4 (date and time) is not copied.
            ItemID = ListView1.SelectedItems(0).Text
            LabelLogNo.Text = ListView1.SelectedItems(0).SubItems(1).Text
            LabelDocumentTitle.Text = ListView1.SelectedItems(0).SubItems(2).Text
            LabelSubject.Text = ListView1.SelectedItems(0).SubItems(3).Text
            TextBoxShelf.Text = ListView1.SelectedItems(0).SubItems(5).Text
            TextBoxInternalRemarks.Text = ListView1.SelectedItems(0).SubItems(6).Text
            TextBoxShelf.Focus()

            ' Panel1 holds the list and search controls, and Panel2 holds the edit fields.
            Panel1.Hide()
            Panel2.Show()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Sub UpdateArchive()
        ' A blank shelf number is rejected before the confirmation prompt, while Remarks may be
        ' empty.
        If TextBoxShelf.Text = "" Then
            MessageBox.Show("Please specify Shelf Number")
            Exit Sub
        End If

        Dim answer As DialogResult
        answer = MessageBox.Show("Update archive details?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If answer = System.Windows.Forms.DialogResult.Yes Then

            CONNECTION.Close()
            CONNECTION.Open()
            ' Only ShelfNo and Remarks change, and the row is matched by ItemID from the last
            ' TransferText.
            Query = "UPDATE table_archiving SET ShelfNo = @shelfno, Remarks = @remarks WHERE ID  = @id"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@shelfno", Me.TextBoxShelf.Text)
            comm.Parameters.AddWithValue("@remarks", Me.TextBoxInternalRemarks.Text)
            comm.Parameters.AddWithValue("@id", ItemID)
            comm.ExecuteNonQuery()
            MessageBox.Show("Archive details updated")
            Panel2.Hide()
            Panel1.Show()
            TextBoxShelf.Clear()
            TextBoxInternalRemarks.Clear()
            ' Reloading the whole list shows the edited row. The search boxes are then cleared, so
            ' they no longer suggest a filter that isn't applied.
            DisplayAllArchive()
            TextBoxShelfNo.Clear()
            TextBoxLogNo.Clear()
            TextBoxSubject.Clear()
            TextBoxFromOffice.Clear()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClear.Click
        ' Unchecking raises CheckedChanged, which hides the date controls. The list is emptied but
        ' not reloaded.
        CheckBoxFilterByDate.Checked = False
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        TextBoxShelfNo.Clear()
        ListView1.Items.Clear()
    End Sub

    Private Sub CheckBoxFilterByDate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxFilterByDate.CheckedChanged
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

    Private Sub ButtonSearch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSearch.Click
        SearchArchive()
    End Sub

    ''' <summary>
    ''' The full list loads first. The date controls are then hidden to match the unchecked filter
    ''' box, and the list panel is shown.
    ''' </summary>
    Private Sub ArchivingDetails_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DisplayAllArchive()
        LabelFROM.Visible = False
        DateTimePickerFROM.Visible = False
        LabelTO.Visible = False
        DateTimePickerTO.Visible = False
        Panel2.Hide()
        Panel1.Show()
    End Sub

    Private Sub ListView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListView1.DoubleClick
        TransferText()
    End Sub

    ''' <summary>
    ''' This returns to the list without saving and reloads every row. The remarks box isn't cleared
    ''' here, because TransferText overwrites it on the next open.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Panel2.Hide()
        Panel1.Show()
        TextBoxShelf.Clear()
        DisplayAllArchive()
        TextBoxShelfNo.Clear()
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        UpdateArchive()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        TextBoxShelf.Clear()
        TextBoxShelfNo.Clear()
        TextBoxLogNo.Clear()
        TextBoxSubject.Clear()
        TextBoxFromOffice.Clear()
        ' The search boxes are cleared before the form closes.
        Me.Close()
    End Sub

    Private Sub ButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrint.Click
        ArchivingReportViewer.Show()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The format gives the full month name, two-digit day, four-digit year, 12-hour time with
        ' AM/PM, and the weekday name.
        LabelDateTime.Text = DateTime.Now.ToString("MMMM dd yyyy, hh:mm tt dddd")
    End Sub
End Class
End Namespace
