' Records a new office name: Save checks the trimmed text, asks for confirmation, then inserts it
' with status Active through the shared ConnString connection and command; Cancel closes the form.
Imports MySql.Data.MySqlClient
Namespace CMS
Public Class Create_Office_Assignment

    Sub SaveData()
        ' Whitespace-only input counts as empty, so nothing reaches the database.
        If TextboxOfficename.Text.Trim = "" Then
            MessageBox.Show("Please Input Office Name")
            TextboxOfficename.Focus()
            Exit Sub
        End If

        Dim res As DialogResult = MessageBox.Show("Save Office Name?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If res = Windows.Forms.DialogResult.Yes Then
            ' Closing first lets Open succeed even if the shared connection was left open.
            ConnString.CONNECTION.Close()
            ConnString.CONNECTION.Open()
            ConnString.Query = "INSERT INTO table_officeassignment (OfficeName, Status) VALUES (@OfficeName, 'Active')"
            ConnString.comm = New MySqlCommand(ConnString.Query, ConnString.CONNECTION)
            ' The stored name is the same trimmed text that was validated.
            ConnString.comm.Parameters.AddWithValue("@OfficeName", TextboxOfficename.Text.Trim)
            ConnString.comm.ExecuteNonQuery()
            MessageBox.Show("Office Name successfully created!", "Message")
            TextboxOfficename.Clear()
            TextboxOfficename.Focus()
        End If
    End Sub
   
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SaveData()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub Create_Office_Assignment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
