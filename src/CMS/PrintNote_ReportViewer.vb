' Loads the received-document rows whose LogNo matches the log number shown on ReceiveDocument and
' wraps each one as a ClassPrintReceiveDocuLog in the form's binding source. The report viewer
' then renders those items in print layout. The binding source is filled before the report
' refreshes, and it is emptied when the form closes.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class PrintNote_ReportViewer
    Private LogNo As String
    Private FromOffice As String
    Private Subject As String
    Private DateReceived As String
    Private ExecAxn As String
    Private TimeReceived As String
    Sub PrintLogFile()
        ' Closing first lets Open succeed even if an earlier caller left the shared connection
        ' open.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @LogNo"
        comm = New MySqlCommand(Query, CONNECTION)
        ' No wildcards are added, so LIKE works as an exact match unless the label text itself
        ' contains % or _.
        comm.Parameters.AddWithValue("@LogNo", ReceiveDocument.LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            LogNo = Reader.Item("LogNo")
            FromOffice = Reader.Item("FromOffice")
            Subject = Reader.Item("LetterSubject")
            ' A NULL in any of these columns makes the conversion to String throw.
            DateReceived = Reader.Item("DateReceived")
            ExecAxn = Reader.Item("ExecAxn")
            TimeReceived = Reader.Item("TimeReceived")
            Dim Data As ClassPrintReceiveDocuLog
            Data = New ClassPrintReceiveDocuLog()
            Data.LogNo = LogNo
            Data.OriginatingOffice = FromOffice
            Data.Subject = Subject
            Data.DateReceived = DateReceived
            Data.ExecAxn = ExecAxn
            Data.TimeReceived = TimeReceived

            ClassPrintReceiveDocuLogBindingSource.Add(Data)
        End While
    End Sub

    Private Sub PrintNote_ReportViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.PrintLogFile()
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

    End Sub

    Private Sub PrintNote_ReportViewer_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Clearing on close keeps rows from piling up if the same form instance is shown again.
        ClassPrintReceiveDocuLogBindingSource.Clear()
    End Sub
End Class
End Namespace
