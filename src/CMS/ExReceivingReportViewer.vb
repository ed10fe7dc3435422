' Fills and shows a report of received documents logged as external, read from table_receivedocu.
' SearchItems takes its filters from the SearchCommunication form and picks a date-filtered or
' undated query. It maps each row, including its received date and time, into a
' ClassReceivingReportDataset on the binding source behind ReportViewer1. Load runs the search
' before refreshing the report, and FormClosed empties the binding source. The query runs through
' the CONNECTION, Query, comm and Reader variables declared outside the class.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Namespace CMS
Public Class ExReceivingReportViewer

    Dim Log, OrigOffice, Subj, datereceived, timereceived As String

    Public Sub SearchItems()
        If SearchCommunication.CheckBoxFilterByDate.Checked = True Then
            With CONNECTION
                ' Closing before opening lets Open succeed whether or not an earlier command left
                ' the shared connection open.
                CONNECTION.Close()
                CONNECTION.Open()
                ' DateReceived is text in month/day/year order, so it is parsed before the
                ' inclusive range test. The LogName condition keeps only rows logged under the
                ' external log, and HAVING here acts as a plain row filter.
                Query = "SELECT * FROM table_receivedocu WHERE STR_TO_DATE(DateReceived, '%m/%d/%Y') BETWEEN @DateFrom AND @DateTo" + _
                        " HAVING LogNo LIKE @LogNo AND FromOffice LIKE @FromOffice" + _
                        " AND LetterSubject LIKE @Subject AND LogName = 'EXTERNALLogNo' ORDER BY ID"

                comm = New MySqlCommand(Query, CONNECTION)
                ' .Date drops the time part, so equal From and To days still match that whole day.
                comm.Parameters.AddWithValue("@DateFrom", SearchCommunication.DateTimePickerFROM.Value.Date)
                comm.Parameters.AddWithValue("@DateTo", SearchCommunication.DateTimePickerTO.Value.Date)
                ' The log number is matched as a prefix only, while office and subject are wrapped
                ' in % on both sides: "Hall" matches "City Hall Office". An empty box matches any
                ' non-null value.
                comm.Parameters.AddWithValue("@LogNo", SearchCommunication.TextBoxLogNo.Text + "%")
                comm.Parameters.AddWithValue("@FromOffice", "%" + SearchCommunication.TextBoxFromOffice.Text + "%")
                comm.Parameters.AddWithValue("@Subject", "%" + SearchCommunication.TextBoxSubject.Text + "%")
                Reader = comm.ExecuteReader
                ' With no rows, nothing is added and no message appears, so the report opens
                ' empty.
                If Reader.HasRows = True Then
                    While Reader.Read
                        Log = Reader("LogNo")
                        OrigOffice = Reader("FromOffice")
                        Subj = Reader("LetterSubject")
                        ' The received date and time are passed to the report as the stored text,
                        ' unformatted; a NULL in any of these columns fails the String assignment.
                        datereceived = Reader("DateReceived")
                        timereceived = Reader("TimeReceived")
                        Dim classobj = New ClassReceivingReportDataset

                        classobj.LogNumber = Log
                        classobj.DocHeader = OrigOffice
                        classobj.Subject = Subj
                        classobj.DateReceived = datereceived
                        classobj.TimeReceived = timereceived
                        classobj.Encoder = MainMenu.LblWelcome.Text
                        ' TimeStamp and Encoder come from labels, so all rows in one report share
                        ' them.
                        classobj.TimeStamp = SearchCommunication.LabelDateTime.Text
                        ClassReceivingReportDatasetBindingSource.Add(classobj)
                    End While
                End If
                ' Closing the reader releases the connection's active reader before another
                ' command uses it.
                Reader.Close()
            End With
        Else

            With CONNECTION
                CONNECTION.Close()
                CONNECTION.Open()
                ' The undated query keeps the same log, office, subject and external-log filters.
                Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @LogNo AND FromOffice LIKE @FromOffice" + _
                        " AND LetterSubject LIKE @Subject AND LogName = 'EXTERNALLogNo' ORDER BY ID"

                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@LogNo", SearchCommunication.TextBoxLogNo.Text + "%")
                comm.Parameters.AddWithValue("@FromOffice", "%" + SearchCommunication.TextBoxFromOffice.Text + "%")
                comm.Parameters.AddWithValue("@Subject", "%" + SearchCommunication.TextBoxSubject.Text + "%")
                Reader = comm.ExecuteReader
                If Reader.HasRows = True Then
                    While Reader.Read
                        Log = Reader("LogNo")
                        OrigOffice = Reader("FromOffice")
                        Subj = Reader("LetterSubject")
                        datereceived = Reader("DateReceived")
                        timereceived = Reader("TimeReceived")

                        Dim classobj = New ClassReceivingReportDataset

                        classobj.LogNumber = Log
                        classobj.DocHeader = OrigOffice
                        classobj.Subject = Subj
                        classobj.DateReceived = datereceived
                        classobj.TimeReceived = timereceived
                        classobj.Encoder = MainMenu.LblWelcome.Text
                        classobj.TimeStamp = SearchCommunication.LabelDateTime.Text
                        ClassReceivingReportDatasetBindingSource.Add(classobj)
                    End While
                End If
            End With
        End If
    End Sub

    Private Sub ExReceivingReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SearchItems()
        ' SearchItems must fill the binding source before the refresh, or the report renders
        ' without rows.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub ExReceivingReportViewer_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Emptying the binding source on close stops a later opening from showing these rows
        ' again.
        ClassReceivingReportDatasetBindingSource.Clear()
    End Sub
End Class
End Namespace
