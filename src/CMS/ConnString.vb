' Shares one MySQL connection, command, reader and query string across the project, built from the
' recordsdb setting.
Imports MySql.Data.MySqlClient
Namespace CMS
Module ConnString

    Public Conn As String = My.Settings.recordsdb
    Public CONNECTION As New MySqlConnection(Conn)
    Public comm As New MySqlCommand
    Public Reader As MySqlDataReader
    Public Query As String
End Module
End Namespace
