' Fills and shows a report of received documents logged as internal, read from
' table_receivedinternaldocu. INReport takes its filters from the SearchInternalComm form and runs
' a date-filtered or undated query. It maps each row into a ClassReceivingReportDataset on the
' binding source behind ReportViewer1, with the document title placed in the DocHeader field. Load
' calls INReport before refreshing the report in print layout.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Namespace CMS
Public Class InternalCommunicationReportViewer
    Dim Log, OrigOffice, Subj, datereceived, timereceived As String

    Public Sub INReport()
        If SearchInternalComm.CheckBoxFilterByDate.Checked = True Then
            With CONNECTION
                ' Closing before opening lets Open succeed regardless of whether an earlier
                ' command left the shared connection open.
                CONNECTION.Close()
                CONNECTION.Open()
                ' DateReceived is text in month/day/year order and is parsed with STR_TO_DATE for
                ' the inclusive BETWEEN. The LogName condition restricts rows to the internal log,
                ' and HAVING without GROUP BY filters rows like WHERE.
                Query = "SELECT * FROM table_receivedinternaldocu WHERE STR_TO_DATE(DateReceived, '%m/%d/%Y') BETWEEN @DateFrom AND @DateTo" + _
                        " HAVING LogNo LIKE @LogNo AND DocuTitle LIKE @DocuTitle" + _
                        " AND DocuSubject LIKE @Subject AND LogName = 'INTERNALLogNo' ORDER BY ID"

                comm = New MySqlCommand(Query, CONNECTION)
                ' .Date strips the time, so picking one day in both pickers covers that full day.
                comm.Parameters.AddWithValue("@DateFrom", SearchInternalComm.DateTimePickerFROM.Value.Date)
                comm.Parameters.AddWithValue("@DateTo", SearchInternalComm.DateTimePickerTO.Value.Date)
                ' LogNo is a prefix match, while title and subject are substring matches: "memo"
                ' finds "Staff Memo Draft". Empty boxes match any non-null value.
                comm.Parameters.AddWithValue("@LogNo", SearchInternalComm.TextBoxLogNo.Text + "%")
                comm.Parameters.AddWithValue("@DocuTitle", "%" + SearchInternalComm.TextBoxDocuTitle.Text + "%")
                comm.Parameters.AddWithValue("@Subject", "%" + SearchInternalComm.TextBoxSubject.Text + "%")
                Reader = comm.ExecuteReader
                ' No HasRows check is made here; an empty result skips the loop, shows no message,
                ' and leaves the report without rows.
                While Reader.Read
                    Log = Reader("LogNo")
                    ' DocuTitle goes into DocHeader, the field the other viewers fill with an
                    ' office or document type.
                    OrigOffice = Reader("DocuTitle")
                    Subj = Reader("DocuSubject")
                    ' The received date and time are copied as stored text; a NULL in these
                    ' columns fails the String assignment.
                    datereceived = Reader("DateReceived")
                    timereceived = Reader("TimeReceived")
                    Dim classobj = New ClassReceivingReportDataset

                    classobj.LogNumber = Log
                    classobj.DocHeader = OrigOffice
                    classobj.Subject = Subj
                    classobj.DateReceived = datereceived
                    classobj.TimeReceived = timereceived
                    classobj.Encoder = MainMenu.LblWelcome.Text
                    ' TimeStamp and Encoder come from labels, so every row in one report carries
                    ' the same values.
                    classobj.TimeStamp = SearchInternalComm.LabelDateTime.Text
                    ' Each object added here becomes one row of the report once Load refreshes it.
                    ClassReceivingReportDatasetBindingSource.Add(classobj)

                End While
            End With
        Else

            With CONNECTION
                CONNECTION.Close()
                CONNECTION.Open()
                ' Without the date filter, the same log, title, subject and internal-log
                ' conditions apply to all dates.
                Query = "SELECT * FROM table_receivedinternaldocu WHERE LogNo LIKE @LogNo AND DocuTitle LIKE @DocuTitle" + _
                        " AND DocuSubject LIKE @Subject AND LogName = 'INTERNALLogNo' ORDER BY ID"

                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@LogNo", SearchInternalComm.TextBoxLogNo.Text + "%")
                comm.Parameters.AddWithValue("@DocuTitle", "%" + SearchInternalComm.TextBoxDocuTitle.Text + "%")
                comm.Parameters.AddWithValue("@Subject", "%" + SearchInternalComm.TextBoxSubject.Text + "%")
                Reader = comm.ExecuteReader
                While Reader.Read
                    Log = Reader("LogNo")
                    OrigOffice = Reader("DocuTitle")
                    Subj = Reader("DocuSubject")
                    datereceived = Reader("DateReceived")
                    timereceived = Reader("TimeReceived")

                    Dim classobj = New ClassReceivingReportDataset

                    classobj.LogNumber = Log
                    classobj.DocHeader = OrigOffice
                    classobj.Subject = Subj
                    classobj.DateReceived = datereceived
                    classobj.TimeReceived = timereceived
                    classobj.Encoder = MainMenu.LblWelcome.Text
                    classobj.TimeStamp = SearchInternalComm.LabelDateTime.Text
                    ClassReceivingReportDatasetBindingSource.Add(classobj)

                End While
            End With
        End If
    End Sub

    Private Sub InternalCommunicationReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        INReport()
        ' The refresh follows INReport so the report renders the rows just added; PrintLayout then
        ' shows the printed page view.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub InternalCommunicationReportViewer_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
    End Sub

End Class
End Namespace
