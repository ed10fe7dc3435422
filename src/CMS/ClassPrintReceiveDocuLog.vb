' Carries one received-document log entry as plain string properties; the received date and time
' are kept as text, not date types.
Namespace CMS
Public Class ClassPrintReceiveDocuLog

    Public Property LogNo As String

    Public Property OriginatingOffice As String

    Public Property Subject As String

    Public Property FileNo As String

    Public Property DateReceived As String

    Public Property TimeReceived As String

    Public Property ExecAxn As String

End Class
End Namespace
