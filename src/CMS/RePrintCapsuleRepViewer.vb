' Follows the same pattern for reprinting: rows whose LogNo matches RePrintExternalCapsule's label
' become ClassPrintReceiveDocuLog items in the binding source, and the report viewer shows them in
' print layout. Here the reader and the connection are closed once every row has been read.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class RePrintCapsuleRepViewer
    Private LogNo As String
    Private FromOffice As String
    Private Subject As String
    Private DateReceived As String
    Private ExecAxn As String
    Private TimeReceived As String
    Sub PrintLogFile()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_receivedocu WHERE LogNo LIKE @LogNo"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@LogNo", RePrintExternalCapsule.LabelLogNo.Text)
        Reader = comm.ExecuteReader
        While Reader.Read
            ' The private fields keep only the latest row's values, but each row still gets its
            ' own new ClassPrintReceiveDocuLog, so several matching rows produce several report
            ' rows.
            LogNo = Reader.Item("LogNo")
            FromOffice = Reader.Item("FromOffice")
            Subject = Reader.Item("LetterSubject")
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
        ' The reader is closed before the connection, because an open reader blocks further
        ' commands on this shared connection.
        Reader.Close()
        CONNECTION.Close()
    End Sub

    Private Sub RePrintCapsuleRepViewer_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.PrintLogFile()
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub RePrintCapsuleRepViewer_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Emptying the binding source here stops a reload of this form instance from showing the
        ' previous rows twice.
        ClassPrintReceiveDocuLogBindingSource.Clear()
    End Sub
End Class
End Namespace
