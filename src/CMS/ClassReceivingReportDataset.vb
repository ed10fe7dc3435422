' Carries one receiving-report row as string properties; the received date, time and time stamp
' are all stored as unparsed text.
Namespace CMS
Public Class ClassReceivingReportDataset

    Public Property LogNumber As String

    Public Property DocHeader As String

    Public Property Subject As String

    Public Property DateReceived As String

    Public Property TimeReceived As String

    Public Property Encoder As String

    Public Property TimeStamp As String

End Class
End Namespace
