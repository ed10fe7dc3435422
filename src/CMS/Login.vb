Imports MySql.Data.MySqlClient
Namespace CMS
Public Class Login

    Sub LoginUser()
        ' Open fails on an already open connection, so the shared one is closed first.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_login WHERE UserName = @UserName"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@UserName", txtusern.Text.Trim)
        Reader = comm.ExecuteReader
        While Reader.Read
            ' Passwords are stored as typed (CreateUser), so they are compared as typed.
            If Convert.ToString(Reader.Item("Password")) = txtpass.Text Then
                ' MainMenu's Load reads the role, ID and user name to enable the steps.
                MainMenu.LblWelcome.Text = Convert.ToString(Reader.Item("Name"))
                MainMenu.LblRole.Text = Convert.ToString(Reader.Item("Role"))
                MainMenu.LabelID.Text = Convert.ToString(Reader.Item("ID"))
                MainMenu.LabelUserN.Text = Convert.ToString(Reader.Item("UserName"))
                Reader.Close()
                ' Login is the main form: closing it would end the program, so it only hides.
                Me.Hide()
                MainMenu.Show()
                Exit Sub
            End If
        End While
        Reader.Close()
        MessageBox.Show("Invalid Username or Password", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        txtpass.Clear()
        txtpass.Focus()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        LoginUser()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
