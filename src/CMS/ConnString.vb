Imports MySql.Data.MySqlClient
Namespace CMS
Module ConnString

    Public Conn As String = "server=203.0.113.10;user id=app_user;password=<password>;port=5607;database=recordsdb"
    ''' <summary>
    ''' One connection shared across all forms; callers close and reopen it themselves.
    ''' </summary>
    Public CONNECTION As New MySqlConnection(Conn)
    Public comm As New MySqlCommand
    Public Reader As MySqlDataReader
    Public Query As String
End Module
End Namespace
