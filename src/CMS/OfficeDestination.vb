' Form logic that checks an office name, asks the user to confirm, then inserts the name as an
' Active row in table_destinationoffice. It uses the shared module connection and command. The
' Save button runs this path and Cancel closes the form.
Namespace CMS
Public Class OfficeDestination

    Sub SaveData()

        ' Whitespace-only input counts as empty, so nothing is saved and focus goes back to the
        ' box.
        If TextboxOfficename.Text.Trim = "" Then
            MessageBox.Show("Please Input Office Name")
            TextboxOfficename.Focus()
            Exit Sub

        End If
        Dim Answer As DialogResult
        Answer = MessageBox.Show("Save Office Destination?", "Message", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Answer = DialogResult.Yes Then

            ' Closing first lets Open succeed even if the shared connection was left open by
            ' earlier code.
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "INSERT INTO table_destinationoffice (OfficeName, Status) VALUES (@OfficeName, 'Active')"
            comm = New MySql.Data.MySqlClient.MySqlCommand(Query, CONNECTION)
            ' The trimmed text is bound as a parameter, so the stored name has no surrounding
            ' spaces.
            comm.Parameters.AddWithValue("@OfficeName", TextboxOfficename.Text.Trim)
            comm.ExecuteNonQuery()
            MessageBox.Show("Office Destination successfully saved!", "Message")
            TextboxOfficename.Clear()
            TextboxOfficename.Focus()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveData()

    End Sub
End Class
End Namespace
