' Builds an archived-documents report from table_archiving and shows it in ReportViewer1. On load,
' ArchivingReport reads the search criteria directly from the ArchivingDetails form and runs one
' of two parameterised queries, chosen by the date-filter check box. It turns each result row into
' a ClassReceivingReportDataset and adds it to the binding source that feeds the report. The query
' goes through the CONNECTION, Query, comm and Reader variables declared outside this class, and
' the binding source is emptied when the form closes.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Namespace CMS
Public Class ArchivingReportViewer

    Dim Log, OrigOffice, Subj, datereceived, timereceived As String

    Public Sub ArchivingReport()
        If ArchivingDetails.CheckBoxFilterByDate.Checked = True Then
            ' Closing first lets Open succeed whatever state an earlier query left the shared
            ' connection in, because opening an already open connection throws while closing a
            ' closed one does nothing.
            CONNECTION.Close()
            CONNECTION.Open()
            ' DateStamp is stored as text in month/day/year order, so STR_TO_DATE turns it into a
            ' date before the inclusive BETWEEN; HAVING without GROUP BY filters the selected rows
            ' the same way a WHERE condition would.
            Query = "SELECT * FROM table_archiving WHERE STR_TO_DATE(DateStamp, '%m/%d/%Y') BETWEEN @DateFrom AND @DateTo" + _
                     " HAVING LogNo LIKE @LogNo AND DocType LIKE @DocType" + _
                     " AND Subject LIKE @Subject AND ShelfNo LIKE @ShelfNo ORDER BY ID"

            comm = New MySqlCommand(Query, CONNECTION)
            ' Taking .Date drops the time of day, so choosing the same day in both pickers still
            ' returns that day's rows.
            comm.Parameters.AddWithValue("@DateFrom", ArchivingDetails.DateTimePickerFROM.Value.Date)
            comm.Parameters.AddWithValue("@DateTo", ArchivingDetails.DateTimePickerTO.Value.Date)
            ' Appending % makes each box a prefix match: "12" finds "123" but not "012", and an
            ' empty box matches any non-null value; the DocType column is filtered by the
            ' FromOffice text box.
            comm.Parameters.AddWithValue("@LogNo", ArchivingDetails.TextBoxLogNo.Text + "%")
            comm.Parameters.AddWithValue("@DocType", ArchivingDetails.TextBoxFromOffice.Text + "%")
            comm.Parameters.AddWithValue("@Subject", ArchivingDetails.TextBoxSubject.Text + "%")
            comm.Parameters.AddWithValue("@ShelfNo", ArchivingDetails.TextBoxShelfNo.Text + "%")
            Reader = comm.ExecuteReader

            If Reader.HasRows = True Then
                While Reader.Read
                    ' Assigning these columns to String fails if a column holds NULL.
                    Log = Reader("LogNo")
                    OrigOffice = Reader("DocType")
                    Subj = Reader("Subject")
                    Dim classobj = New ClassReceivingReportDataset

                    classobj.LogNumber = Log
                    classobj.DocHeader = OrigOffice
                    classobj.Subject = Subj
                    ' Encoder and TimeStamp come from on-screen labels, so every row of one report
                    ' carries the same two values.
                    classobj.Encoder = MainMenu.LblWelcome.Text
                    classobj.TimeStamp = ArchivingDetails.LabelDateTime.Text
                    ' Rows added here are what the report displays once Load refreshes it.
                    ClassReceivingReportDatasetBindingSource.Add(classobj)
                End While
            Else
                ' Exit Sub leaves only this method, so Load still refreshes and shows an empty
                ' report.
                MessageBox.Show("No Records Found")
                Exit Sub
            End If
        Else
            CONNECTION.Close()
            CONNECTION.Open()
            ' Without the date filter, the same four prefix filters apply across all dates.
            Query = "SELECT * FROM table_archiving WHERE LogNo LIKE @LogNo AND DocType LIKE @DocType" + _
                     " AND Subject LIKE @Subject AND ShelfNo LIKE @ShelfNo ORDER BY ID"

            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@LogNo", ArchivingDetails.TextBoxLogNo.Text + "%")
            comm.Parameters.AddWithValue("@DocType", ArchivingDetails.TextBoxFromOffice.Text + "%")
            comm.Parameters.AddWithValue("@Subject", ArchivingDetails.TextBoxSubject.Text + "%")
            comm.Parameters.AddWithValue("@ShelfNo", ArchivingDetails.TextBoxShelfNo.Text + "%")
            Reader = comm.ExecuteReader

            If Reader.HasRows = True Then
                While Reader.Read
                    Log = Reader("LogNo")
                    OrigOffice = Reader("DocType")
                    Subj = Reader("Subject")
                    Dim classobj = New ClassReceivingReportDataset

                    classobj.LogNumber = Log
                    classobj.DocHeader = OrigOffice
                    classobj.Subject = Subj
                    classobj.Encoder = MainMenu.LblWelcome.Text
                    classobj.TimeStamp = ArchivingDetails.LabelDateTime.Text
                    ClassReceivingReportDatasetBindingSource.Add(classobj)
                End While
            Else
                MessageBox.Show("No Records Found")
            End If
        End If
    End Sub
    Private Sub ArchivingReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ArchivingReport()
        ' The refresh must come after ArchivingReport so the report renders the rows just added;
        ' PrintLayout shows the pages as they would print.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub ArchivingReportViewer_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Clearing on close keeps rows from one opening from appearing again the next time the
        ' form loads.
        ClassReceivingReportDatasetBindingSource.Clear()
    End Sub

End Class
End Namespace
