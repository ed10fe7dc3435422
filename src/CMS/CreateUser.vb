Imports MySql.Data.MySqlClient
Namespace CMS
Public Class CreateUser

    ''' <summary>
    ''' Permission type name and flag value that ExternalUserPermission1 sets from CheckBoxEC1; each
    ''' Name/Perm pair below does the same for the checkbox and method with the matching number.
    ''' Only the "1" value is ever written into ListViewPermission, by the checked branch.
    ''' </summary>
    Private EC1_Name As String
    Private EC1_Perm As String
    Private EC2_Name As String
    Private EC2_Perm As String
    Private EC3_Name As String
    Private EC3_Perm As String
    Private EC5_Name As String
    Private EC5_Perm As String
    Private EC6_Name As String
    Private EC6_Perm As String


    ''' <summary>
    ''' Name/Perm pairs for the IC checkboxes, kept the same way as the EC pairs above: the Name
    ''' always holds the fixed PermissionType string, and the Perm holds "1" or "0" after the last
    ''' call of the matching InternalUserPermission method.
    ''' </summary>
    Private IC1_Name As String
    Private IC1_Perm As String
    Private IC2_Name As String
    Private IC2_Perm As String
    Private IC4_Name As String
    Private IC4_Perm As String


    ''' <summary>
    ''' Fills ClassOfficeDesignationDatasetBindingSource with one entry per row of
    ''' table_officeassignment, holding only its OfficeName, so the office combo box can offer them.
    ''' CreateUser_Load calls it once per form load.
    ''' </summary>
    Public Sub OfficeDesigDataset()
        ' Closing before opening lets Open succeed whatever state an earlier method left the
        ' shared connection in, because Open on an already-open connection throws. It also ends
        ' any reader still open on it, since a MySqlConnection allows only one open reader at a
        ' time. Every database step in this class repeats this pair for that reason.
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_officeassignment"
        comm = New MySqlCommand(Query, CONNECTION)
        Reader = comm.ExecuteReader
        If Reader.HasRows Then
            While Reader.Read
                Dim officedesigBind_var As ClassOfficeDesignationDataset
                Dim Officedesig_var As String = Reader.Item("OfficeName")
                officedesigBind_var = New ClassOfficeDesignationDataset With {.OfficeName = Officedesig_var}
                ' Entries are only appended here and nothing in this method removes them, so
                ' CreateUser_FormClosed clears the binding source to keep a later load from
                ' listing each office twice.
                ClassOfficeDesignationDatasetBindingSource.Add(officedesigBind_var)
            End While
        End If
    End Sub
    ''' <summary>
    ''' Validates the form and inserts one table_login row from the text boxes and combo boxes.
    ''' Unlike the Encoder branch of Save_withUserPermission, it writes no table_userpermission
    ''' rows, whatever role is chosen.
    ''' </summary>
    Sub SaveUser()
        ' Checks run in this order and stop at the first failure, focusing the offending box. With
        ' both password boxes empty, the mismatch test passes because "" equals "", and the
        ' empty-password test further down catches it instead.
        If TextCpass.Text <> Textpass.Text Then
            MsgBox("Mismatch Password")
            TextCpass.Focus()
            Exit Sub
        End If
        If TextFirstN.Text = "" Then
            MsgBox("Please specify full name")
            TextFirstN.Focus()
            Exit Sub
        End If
        If Textusername.Text = "" Then
            MsgBox("Username can't be empty!")
            Textusername.Focus()
            Exit Sub
        End If
        If Textpass.Text = "" Then
            MsgBox("Password can't be empty!")
            Textpass.Focus()
            Exit Sub
        End If

        ' Nothing is written unless the user answers Yes. On No, the method falls through to the
        ' end and leaves every field as typed.
        Dim Check_Details = MessageBox.Show("Save User Login?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Check_Details = Windows.Forms.DialogResult.Yes Then
            CONNECTION.Close()
            CONNECTION.Open()
            ' The duplicate check uses the same trimmed username that the insert below stores, so
            ' " bob " and "bob" count as the same name.
            Query = "SELECT UserName FROM table_login WHERE UserName = @username"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
            Reader = comm.ExecuteReader
            If Reader.HasRows Then
                While Reader.Read
                    ' A box with only an OK button returns OK, so the method leaves at the first
                    ' matching row with the username box focused. The insert never runs for a
                    ' taken name.
                    Dim Message_Details = MessageBox.Show("Username already exist!", "Invalid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    If Message_Details = Windows.Forms.DialogResult.OK Then
                        Textusername.Focus()
                        Exit Sub
                    End If
                End While
            Else
                ' The duplicate-check reader is still open on the connection, so it is closed and
                ' reopened before the INSERT can run.
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "INSERT INTO table_login (UserName,Password,OfficeAssignment,Name,Role) Values (@username,@password,@office,@name,@role)"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
                ' The password is stored as typed minus leading and trailing spaces. The
                ' confirmation comparison above used the untrimmed text.
                comm.Parameters.AddWithValue("@password", Textpass.Text.Trim())
                comm.Parameters.AddWithValue("@office", ComboBoxOfficeDes.Text)
                comm.Parameters.AddWithValue("@name", TextFirstN.Text.Trim())
                comm.Parameters.AddWithValue("@role", ComboBoxRole.Text)
                comm.ExecuteNonQuery()
                MessageBox.Show("Data Save!")
                CONNECTION.Close()
                ' clear resets the form for the next entry. It also unchecks the permission boxes,
                ' which fires their CheckedChanged handlers.
                clear()
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handler behind BtnAdd. It branches on the role text: "Administrator" saves only the login
    ''' row, and "Encoder" saves the login row plus one table_userpermission row per item in
    ''' ListViewPermission. Any other role text makes the method do nothing.
    ''' </summary>
    Public Sub Save_withUserPermission()
        ' This Administrator branch matches SaveUser step for step, except that it also returns
        ' focus to the name box after a save.
        If ComboBoxRole.Text = "Administrator" Then
            If TextCpass.Text <> Textpass.Text Then
                MsgBox("Mismatch Password")
                TextCpass.Focus()
                Exit Sub
            End If
            If TextFirstN.Text = "" Then
                MsgBox("Please specify full name")
                TextFirstN.Focus()
                Exit Sub
            End If
            If Textusername.Text = "" Then
                MsgBox("Username can't be empty!")
                Textusername.Focus()
                Exit Sub
            End If
            If Textpass.Text = "" Then
                MsgBox("Password can't be empty!")
                Textpass.Focus()
                Exit Sub
            End If

            ' Confirmation gate. On No, nothing is saved and the form is left as it is.
            Dim Check_Details = MessageBox.Show("Save User Login?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If Check_Details = Windows.Forms.DialogResult.Yes Then
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT UserName FROM table_login WHERE UserName = @username"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    While Reader.Read
                        Dim Message_Details = MessageBox.Show("Username already exist!", "Invalid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        If Message_Details = Windows.Forms.DialogResult.OK Then
                            Textusername.Focus()
                            Exit Sub
                        End If
                    End While
                Else
                    ' Reopening closes the duplicate-check reader so the INSERT can use the
                    ' connection.
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = "INSERT INTO table_login (UserName,Password,OfficeAssignment,Name,Role) Values (@username,@password,@office,@name,@role)"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
                    comm.Parameters.AddWithValue("@password", Textpass.Text.Trim())
                    comm.Parameters.AddWithValue("@office", ComboBoxOfficeDes.Text)
                    comm.Parameters.AddWithValue("@name", TextFirstN.Text.Trim())
                    comm.Parameters.AddWithValue("@role", ComboBoxRole.Text)
                    comm.ExecuteNonQuery()
                    MessageBox.Show("Data Save!")
                    CONNECTION.Close()
                    clear()
                    ' After clear, focus goes back to the first input so the next user can be
                    ' typed straight away.
                    TextFirstN.Focus()
                    Exit Sub
                End If
            End If

        ElseIf ComboBoxRole.Text = "Encoder" Then
            ' An Encoder must carry at least one permission. This is checked before any field
            ' validation, so an empty permission list is reported even when other fields are also
            ' invalid.
            If ListViewPermission.Items.Count = 0 Then
                MessageBox.Show("Please select at least ONE (1) USER PERMISSION")
                Exit Sub
            End If
            If TextCpass.Text <> Textpass.Text Then
                MsgBox("Mismatch Password")
                TextCpass.Focus()
                Exit Sub
            End If
            If TextFirstN.Text = "" Then
                MsgBox("Please specify full name")
                TextFirstN.Focus()
                Exit Sub
            End If
            If Textusername.Text = "" Then
                MsgBox("Username can't be empty!")
                Textusername.Focus()
                Exit Sub
            End If
            If Textpass.Text = "" Then
                MsgBox("Password can't be empty!")
                Textpass.Focus()
                Exit Sub
            End If

            ' The same confirm, duplicate-username and insert sequence as the Administrator
            ' branch. The only difference is that permission rows are written after the login row.
            Dim Check_User = MessageBox.Show("Save User Login?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If Check_User = Windows.Forms.DialogResult.Yes Then
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT UserName FROM table_login WHERE UserName = @username"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    While Reader.Read
                        Dim Message_details = MessageBox.Show("Username already exist!", "Invalid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        If Message_details = Windows.Forms.DialogResult.OK Then
                            Textusername.Focus()
                            Exit Sub
                        End If
                    End While
                Else
                    CONNECTION.Close()
                    CONNECTION.Open()
                    ' The login row has to exist before Save_To_UserPermission runs, because that
                    ' method reads the new row's ID back by name and username.
                    Query = "INSERT INTO table_login (UserName,Password,OfficeAssignment,Name,Role) Values (@username,@password,@office,@name,@role)"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
                    comm.Parameters.AddWithValue("@password", Textpass.Text.Trim())
                    comm.Parameters.AddWithValue("@office", ComboBoxOfficeDes.Text)
                    comm.Parameters.AddWithValue("@name", TextFirstN.Text.Trim())
                    comm.Parameters.AddWithValue("@role", ComboBoxRole.Text)
                    comm.ExecuteNonQuery()
                    ' Save_To_UserPermission itself closes and reopens the shared connection and
                    ' overwrites TextID with the new user's ID. The Close below therefore acts on
                    ' its connection state.
                    Save_To_UserPermission()
                    MessageBox.Show("Data Save!")
                    CONNECTION.Close()
                    ' clear runs only after the permission rows are written, because
                    ' Save_To_UserPermission reads ListViewPermission and the text boxes that
                    ' clear empties.
                    clear()
                    TextFirstN.Focus()
                    Exit Sub
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Keeps ListViewPermission in step with CheckBoxEC1, using "EC_Step1" as the PermissionType
    ''' key. Checking adds a ("EC_Step1", "1") item unless one is already listed. Unchecking removes
    ''' that item and, when table_userpermission already holds that type for the ID in TextID,
    ''' deletes the stored row at once rather than waiting for Update_User. Every EC and IC
    ''' permission method below follows this same pattern with its own key.
    ''' </summary>
    Public Sub ExternalUserPermission1()
        If CheckBoxEC1.Checked = True Then
            EC1_Name = "EC_Step1"
            EC1_Perm = "1"

            ' This duplicate test matters because Display_userpermission first loads stored items
            ' into the list and then checks the boxes. Each check fires this method, and the test
            ' stops a second item being added for the same key.
            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If EC1_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                ' Item layout relied on by Save_To_UserPermission and Update_User: the item text
                ' (SubItems(0)) is the PermissionType, and SubItems(1) is the User_Permission
                ' value.
                itm = ListViewPermission.Items.Add(EC1_Name)
                itm.SubItems.Add(EC1_Perm)
            End If
        Else
            ' Uncheck branch. The query below is re-run once per list item, and only an item whose
            ' text equals the key is acted on.
            EC1_Name = "EC_Step1"
            EC1_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                ' Looks up a stored permission of this type for the user whose ID is in TextID,
                ' which holds a loaded user's ID after edituser.
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", EC1_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    ' A stored row exists and this item is the one for the key, so the database
                    ' row is deleted and the item is removed together, keeping list and table in
                    ' agreement.
                    If EC1_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", EC1_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    ' No stored row exists, for example while a new user is being entered, so only
                    ' the list item is dropped.
                    If EC1_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same add and remove logic as ExternalUserPermission1, keyed on "EC_Step2" and driven by
    ''' CheckBoxEC2. Unchecking deletes a stored "EC_Step2" row for the TextID user.
    ''' </summary>
    Sub ExternalUserPermission2()
        If CheckBoxEC2.Checked = True Then
            EC2_Name = "EC_Step2"
            EC2_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If EC2_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(EC2_Name)
                itm.SubItems.Add(EC2_Perm)
            End If
        Else
            EC2_Name = "EC_Step2"
            EC2_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", EC2_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If EC2_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", EC2_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If EC2_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic keyed on "EC_Step3" for CheckBoxEC3. Its item is added with value "1" when
    ''' checked and removed, with any stored row, when unchecked.
    ''' </summary>
    Public Sub ExternalUserPermission3()
        If CheckBoxEC3.Checked = True Then
            EC3_Name = "EC_Step3"
            EC3_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If EC3_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(EC3_Name)
                itm.SubItems.Add(EC3_Perm)
            End If
        Else
            EC3_Name = "EC_Step3"
            EC3_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", EC3_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If EC3_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", EC3_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If EC3_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic keyed on "EC_Step5" for CheckBoxEC5. The class has no step-4 EC checkbox, so this
    ''' key follows "EC_Step3" directly.
    ''' </summary>
    Public Sub ExternalUserPermission5()
        If CheckBoxEC5.Checked = True Then
            EC5_Name = "EC_Step5"
            EC5_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If EC5_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(EC5_Name)
                itm.SubItems.Add(EC5_Perm)
            End If
        Else
            EC5_Name = "EC_Step5"
            EC5_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", EC5_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If EC5_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", EC5_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If EC5_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic keyed on "EC_Step6" for CheckBoxEC6, with the duplicate test protecting against
    ''' the re-check done by Display_userpermission.
    ''' </summary>
    Public Sub ExternalUserPermission6()
        If CheckBoxEC6.Checked = True Then
            EC6_Name = "EC_Step6"
            EC6_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If EC6_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(EC6_Name)
                itm.SubItems.Add(EC6_Perm)
            End If
        Else
            EC6_Name = "EC_Step6"
            EC6_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", EC6_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If EC6_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", EC6_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If EC6_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic for the IC checkboxes, here keyed on "IC_Step1" and driven by CheckBoxIC1. Stored
    ''' rows are matched on USER_ID and PermissionType, exactly as for the EC keys.
    ''' </summary>
    Public Sub InternalUserPermission1()
        If CheckBoxIC1.Checked = True Then
            IC1_Name = "IC_Step1"
            IC1_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If IC1_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(IC1_Name)
                itm.SubItems.Add(IC1_Perm)
            End If
        Else
            IC1_Name = "IC_Step1"
            IC1_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", IC1_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If IC1_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", IC1_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If IC1_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic keyed on "IC_Step2" for CheckBoxIC2.
    ''' </summary>
    Public Sub InternalUserPermission2()
        If CheckBoxIC2.Checked = True Then
            IC2_Name = "IC_Step2"
            IC2_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If IC2_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(IC2_Name)
                itm.SubItems.Add(IC2_Perm)
            End If
        Else
            IC2_Name = "IC_Step2"
            IC2_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", IC2_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If IC2_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", IC2_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If IC2_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same logic keyed on "IC_Step4" for CheckBoxIC4. There is no step-3 IC checkbox, matching the
    ''' keys Display_userpermission recognises.
    ''' </summary>
    Public Sub InternalUserPermission4()
        If CheckBoxIC4.Checked = True Then
            IC4_Name = "IC_Step4"
            IC4_Perm = "1"

            Dim alreadyListed As Boolean
            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                If IC4_Name = itm.SubItems.Item(0).Text Then
                    alreadyListed = True
                    Exit For
                End If
            Next

            If alreadyListed = False Then
                itm = ListViewPermission.Items.Add(IC4_Name)
                itm.SubItems.Add(IC4_Perm)
            End If
        Else
            IC4_Name = "IC_Step4"
            IC4_Perm = "0"

            Dim itm As ListViewItem
            For Each itm In ListViewPermission.Items
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@user_id", TextID.Text)
                comm.Parameters.AddWithValue("@perm_type", IC4_Name)
                Reader = comm.ExecuteReader
                If Reader.HasRows Then
                    If IC4_Name = itm.SubItems.Item(0).Text Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "DELETE FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", IC4_Name)
                        comm.ExecuteNonQuery()
                        ListViewPermission.Items.Remove(itm)
                    End If
                Else
                    If IC4_Name = itm.SubItems.Item(0).Text Then
                        ListViewPermission.Items.Remove(itm)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Writes one table_userpermission row per item in ListViewPermission for the user just
    ''' inserted. It first finds that user's ID from table_login and stores it in TextID, then
    ''' inserts each item's key and value under that ID and username.
    ''' </summary>
    Public Sub Save_To_UserPermission()
        CONNECTION.Close()
        CONNECTION.Open()
        ' The lookup uses the same trimmed name and username that the login INSERT stored, so it
        ' finds the row just written.
        Query = "SELECT * FROM table_login WHERE Name = @name AND UserName = @username"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@name", TextFirstN.Text.Trim())
        comm.Parameters.AddWithValue("@username", Textusername.Text.Trim())
        Reader = comm.ExecuteReader

        ' If several rows share that name and username, the loop leaves TextID holding the ID of
        ' the last row read.
        While Reader.Read
            TextID.Text = Reader("ID")
        End While

        Dim DB_List As ListViewItem
        ' Example: with EC1 and IC2 checked, the list holds ("EC_Step1","1") and ("IC_Step2","1"),
        ' so two rows are inserted, both under the ID now in TextID.
        For Each DB_List In ListViewPermission.Items
            CONNECTION.Close()
            CONNECTION.Open()
            Query = "INSERT INTO table_userpermission (User_ID,User_Name,PermissionType,User_Permission) Values (@user_id,@user_name,@perm_type,@user_perm)"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@user_id", TextID.Text)
            comm.Parameters.AddWithValue("@user_name", Textusername.Text.Trim())
            comm.Parameters.AddWithValue("@perm_type", DB_List.SubItems(0).Text)
            comm.Parameters.AddWithValue("@user_perm", DB_List.SubItems(1).Text)
            comm.ExecuteNonQuery()
        Next
    End Sub
    ''' <summary>
    ''' Reloads User_ListView with every login sorted by Name. Columns are, in order: ID, Name,
    ''' UserName, Role and OfficeAssignment. edituser depends on ID being the item text.
    ''' </summary>
    Sub Display()
        User_ListView.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_login ORDER BY Name"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.ExecuteNonQuery()
        Reader = comm.ExecuteReader
        While Reader.Read
            ' The & "" concatenation turns a DBNull column into text instead of an error, so a
            ' login with a NULL field still gets a row.
            With User_ListView.Items.Add(Convert.ToString(Reader("ID") & ""))
                .SubItems.Add(Convert.ToString(Reader("Name") & ""))
                .SubItems.Add(Convert.ToString(Reader("UserName") & ""))
                .SubItems.Add(Convert.ToString(Reader("Role") & ""))
                .SubItems.Add(Convert.ToString(Reader("OfficeAssignment") & ""))
            End With
        End While
    End Sub

    ''' <summary>
    ''' Like Display but filtered. It lists the logins whose Name starts with the text in
    ''' TextSearchLname.
    ''' </summary>
    Sub Search_User()
        User_ListView.Items.Clear()
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT * FROM table_login WHERE Name like @name ORDER BY Name"
        comm = New MySqlCommand(Query, CONNECTION)
        ' Appending % makes this a prefix match. Typing "San" lists "Santos" and "Sanchez". Any %
        ' or _ the user types also acts as a LIKE wildcard.
        comm.Parameters.AddWithValue("@name", TextSearchLname.Text & "%")
        comm.ExecuteNonQuery()
        Reader = comm.ExecuteReader
        If Reader.HasRows Then
            While Reader.Read
                With User_ListView.Items.Add(Convert.ToString(Reader("ID") & ""))
                    .SubItems.Add(Convert.ToString(Reader("Name") & ""))
                    .SubItems.Add(Convert.ToString(Reader("UserName") & ""))
                    .SubItems.Add(Convert.ToString(Reader("Role") & ""))
                    .SubItems.Add(Convert.ToString(Reader("OfficeAssignment") & ""))
                End With
            End While
        Else
            ' The list has already been cleared above, so a search with no hits leaves it empty,
            ' shows the warning and puts focus back on the search box.
            MsgBox("No record Found", MessageBoxIcon.Warning, "Message")
            TextSearchLname.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Handler behind BtnUpdate. It saves edits to the login loaded by edituser, identified by the
    ''' ID in TextID. For an Encoder it first makes sure every listed permission has a stored row;
    ''' for any other role only table_login is written.
    ''' </summary>
    Sub Update_User()
        If ComboBoxRole.Text = "Encoder" Then
            ' The same at-least-one-permission rule as when creating an Encoder, checked before
            ' the other fields.
            If ListViewPermission.Items.Count = 0 Then
                MessageBox.Show("Please select at least ONE (1) USER PERMISSION")
                Exit Sub
            End If
            If TextCpass.Text <> Textpass.Text Then
                MsgBox("Mismatch Password")
                TextCpass.Focus()
                Exit Sub
            End If
            If TextFirstN.Text = "" Then
                MsgBox("Firstname can't be empty!")
                TextFirstN.Focus()
                Exit Sub
            End If
            If Textusername.Text = "" Then
                MsgBox("Username can't be empty!")
                Textusername.Focus()
                Exit Sub
            End If
            If Textpass.Text = "" Then
                MsgBox("Password can't be empty!")
                Textpass.Focus()
                Exit Sub
            End If

            ' On Yes, permissions are synced and then the login row is rewritten. Declining this
            ' Encoder prompt simply returns without a message.
            Dim Check_User = MessageBox.Show("Are you sure you want to make changes?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If Check_User = Windows.Forms.DialogResult.Yes Then
                Dim DB_List As ListViewItem
                ' Permissions removed by unchecking were already deleted by the checkbox methods,
                ' so this loop only has to handle the items still listed.
                For Each DB_List In ListViewPermission.Items
                    CONNECTION.Close()
                    CONNECTION.Open()
                    Query = "SELECT * FROM table_userpermission WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                    comm = New MySqlCommand(Query, CONNECTION)
                    comm.Parameters.AddWithValue("@user_id", TextID.Text)
                    comm.Parameters.AddWithValue("@perm_type", DB_List.SubItems(0).Text)
                    Reader = comm.ExecuteReader()
                    ' The row already exists, so only User_Name is refreshed, in case the username
                    ' was edited. The stored User_Permission value is left as it is.
                    If Reader.HasRows Then
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "Update table_userpermission SET User_Name = @user_name WHERE USER_ID = @user_id AND PermissionType = @perm_type"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_name", Textusername.Text)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@perm_type", DB_List.SubItems(0).Text)
                        comm.ExecuteNonQuery()
                    Else
                        ' A newly checked permission has no row yet, so it is inserted with the
                        ' item's key and value under this user's ID.
                        CONNECTION.Close()
                        CONNECTION.Open()
                        Query = "INSERT INTO table_userpermission (User_ID,User_Name,PermissionType,User_Permission) Values (@user_id,@user_name,@perm_type,@user_perm)"
                        comm = New MySqlCommand(Query, CONNECTION)
                        comm.Parameters.AddWithValue("@user_id", TextID.Text)
                        comm.Parameters.AddWithValue("@user_name", Textusername.Text)
                        comm.Parameters.AddWithValue("@perm_type", DB_List.SubItems(0).Text)
                        comm.Parameters.AddWithValue("@user_perm", DB_List.SubItems(1).Text)
                        comm.ExecuteNonQuery()
                    End If
                Next
                CONNECTION.Close()
                CONNECTION.Open()
                ' The login row is updated last. Its WHERE ID = @id uses the same TextID that
                ' keyed the permission rows.
                Query = "UPDATE table_login SET Name = @name, UserName = @username, Password = @password, OfficeAssignment = @office, Role = @role WHERE ID = @id"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@name", TextFirstN.Text)
                comm.Parameters.AddWithValue("@username", Textusername.Text)
                comm.Parameters.AddWithValue("@password", Textpass.Text)
                comm.Parameters.AddWithValue("@office", ComboBoxOfficeDes.Text)
                comm.Parameters.AddWithValue("@role", ComboBoxRole.Text)
                comm.Parameters.AddWithValue("@id", TextID.Text)
                comm.ExecuteNonQuery()
                MessageBox.Show("Changes has been saved!")
                ' Updating ends edit mode: the Add button returns, the list is refreshed to show
                ' the changes, and clear empties the form.
                BtnAdd.Visible = True
                BtnUpdate.Visible = False
                Display()
                clear()
            End If
        Else
            ' Non-Encoder path: the same field checks as above, but no permission rows are read or
            ' written.
            If TextCpass.Text <> Textpass.Text Then
                MsgBox("Mismatch Password")
                TextCpass.Focus()
                Exit Sub
            End If
            If TextFirstN.Text = "" Then
                MsgBox("Firstname can't be empty!")
                TextFirstN.Focus()
                Exit Sub
            End If
            If Textusername.Text = "" Then
                MsgBox("Username can't be empty!")
                Textusername.Focus()
                Exit Sub
            End If
            If Textpass.Text = "" Then
                MsgBox("Password can't be empty!")
                Textpass.Focus()
                Exit Sub
            End If

            Dim Check_User = MessageBox.Show("Are you sure you want to make changes?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If Check_User = Windows.Forms.DialogResult.Yes Then
                CONNECTION.Close()
                CONNECTION.Open()
                Query = "UPDATE table_login SET Name = @name, UserName = @username, Password = @password, OfficeAssignment = @office, Role = @role WHERE ID = @id"
                comm = New MySqlCommand(Query, CONNECTION)
                comm.Parameters.AddWithValue("@name", TextFirstN.Text)
                comm.Parameters.AddWithValue("@username", Textusername.Text)
                comm.Parameters.AddWithValue("@password", Textpass.Text)
                comm.Parameters.AddWithValue("@office", ComboBoxOfficeDes.Text)
                comm.Parameters.AddWithValue("@role", ComboBoxRole.Text)
                comm.Parameters.AddWithValue("@id", TextID.Text)
                comm.ExecuteNonQuery()
                MessageBox.Show("Changes has been saved!")
                BtnAdd.Visible = True
                BtnUpdate.Visible = False
                Display()
                clear()
            Else
                ' The No answer is reported here, unlike in the Encoder branch, and nothing is
                ' written.
                MessageBox.Show("No Changes was made")
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the user picked in User_ListView into the form for editing. It switches the buttons to
    ''' update mode and fills the permission list and checkboxes through Display_userpermission.
    ''' </summary>
    Sub edituser()
        ' clear runs first so that checkboxes and permission items from a previous selection do
        ' not carry into this user.
        clear()
        ' SelectedItems(0) needs at least one selected row. Its text is the ID column that Display
        ' and Search_User put first.
        TextID.Text = User_ListView.SelectedItems(0).Text

        CONNECTION.Close()
        CONNECTION.Open()
        ' The value carries no wildcard, so LIKE here matches the ID text as given.
        Query = "SELECT * FROM table_login WHERE ID LIKE @id"
        comm = New MySqlCommand(Query, CONNECTION)
        comm.Parameters.AddWithValue("@id", TextID.Text)
        Reader = comm.ExecuteReader
        ' Reader is shared, and Display_userpermission below replaces it with the permission
        ' reader it reads to the end. The next Read in this loop's condition therefore returns
        ' False, and the loop ends after the first login row.
        While Reader.Read
            TextFirstN.Text = Reader.Item("Name")
            Textusername.Text = Reader.Item("UserName")
            Textpass.Text = Reader.Item("Password")
            TextCpass.Text = Reader.Item("Password")
            ' The role is set before Display_userpermission runs because that method decides from
            ' ComboBoxRole.Text whether to load permissions.
            ComboBoxRole.Text = Reader.Item("Role")
            ComboBoxOfficeDes.Text = Reader.Item("OfficeAssignment")

            ' Swapping the buttons routes the next save through Update_User instead of
            ' Save_withUserPermission.
            BtnAdd.Visible = False
            BtnUpdate.Visible = True
            Display_userpermission()
        End While
    End Sub

    ''' <summary>
    ''' For an Encoder, shows the permission panels, loads the stored permissions of the TextID user
    ''' into ListViewPermission, and ticks the matching checkboxes. For any other role it only hides
    ''' the panels.
    ''' </summary>
    Public Sub Display_userpermission()
        If ComboBoxRole.Text = "Encoder" Then
            Labeluserpermission.Show()
            Labeluserperm.Show()
            Panel1.Show()
            Panel2.Show()
            CONNECTION.Close()
            CONNECTION.Open()
            ' No wildcard is added, so this returns the rows whose USER_ID matches the loaded ID.
            Query = "SELECT * FROM table_userpermission WHERE USER_ID LIKE @user_id"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@user_id", TextID.Text)
            Reader = comm.ExecuteReader()
            While Reader.Read
                ' Items use the same layout the checkbox methods create: PermissionType as text
                ' and User_Permission as the second subitem.
                With ListViewPermission.Items.Add(Convert.ToString(Reader("PermissionType")))
                    .SubItems.Add(Convert.ToString(Reader("User_Permission")))
                End With
            End While

            ' Each Checked = True fires that box's CheckedChanged handler. The item is already in
            ' the list, so the handler's duplicate test adds nothing. A box that is already
            ' checked does not fire, because the value does not change.
            Dim itm_list As ListViewItem
            For Each itm_list In ListViewPermission.Items
                If itm_list.SubItems.Item(0).Text = "EC_Step1" Then
                    CheckBoxEC1.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "EC_Step2" Then
                    CheckBoxEC2.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "EC_Step3" Then
                    CheckBoxEC3.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "EC_Step5" Then
                    CheckBoxEC5.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "EC_Step6" Then
                    CheckBoxEC6.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "IC_Step1" Then
                    CheckBoxIC1.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "IC_Step2" Then
                    CheckBoxIC2.Checked = True
                ElseIf itm_list.SubItems.Item(0).Text = "IC_Step4" Then
                    CheckBoxIC4.Checked = True
                End If
            Next
        Else
            ' Non-Encoder roles get no permission UI, and the list is left untouched.
            Labeluserpermission.Hide()
            Labeluserperm.Hide()
            Panel1.Hide()
            Panel2.Hide()
        End If
        
    End Sub

    ''' <summary>
    ''' Returns the form to an empty new-user state with the Administrator role, no checked
    ''' permissions and an empty permission list.
    ''' </summary>
    Sub clear()
        TextFirstN.Clear()
        TextCpass.Clear()
        Textpass.Clear()
        TextSearchLname.Clear()
        Textusername.Clear()
        ' TextID is cleared before the boxes are unchecked. The uncheck handlers this fires look
        ' up stored permissions by TextID, so the order keeps them from acting on the previously
        ' loaded user's ID.
        TextID.Clear()
        ComboBoxRole.Text = "Administrator"
        CheckBoxEC1.Checked = False
        CheckBoxEC2.Checked = False
        CheckBoxEC3.Checked = False
        CheckBoxEC5.Checked = False
        CheckBoxEC6.Checked = False
        CheckBoxIC1.Checked = False
        CheckBoxIC2.Checked = False
        CheckBoxIC4.Checked = False
        ' Unchecking already removes the items whose keys match the boxes. This final clear
        ' empties whatever is left.
        ListViewPermission.Items.Clear()
    End Sub

    ''' <summary>
    ''' Startup sequence: the permission UI starts hidden, matching the Administrator default, then
    ''' the office list and the user list are filled.
    ''' </summary>
    Private Sub CreateUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Labeluserpermission.Hide()
        Labeluserperm.Hide()
        Panel1.Hide()
        Panel2.Hide()
        OfficeDesigDataset()
        Display()
    End Sub

    ''' <summary>
    ''' Double-clicking a user row starts editing that user.
    ''' </summary>
    Private Sub User_ListView_DoubleClick(sender As Object, e As EventArgs) Handles User_ListView.DoubleClick
        edituser()
    End Sub

    ''' <summary>
    ''' New users always go through the role-aware save, not through SaveUser.
    ''' </summary>
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Save_withUserPermission()
    End Sub

    ''' <summary>
    ''' Runs the prefix search on the Name column.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Search_User()
    End Sub

    ''' <summary>
    ''' Saves edits to the loaded user and then leaves edit mode.
    ''' </summary>
    Private Sub BtnUpdate_Click(sender As Object, e As EventArgs) Handles BtnUpdate.Click
        Update_User()
    End Sub

    ''' <summary>
    ''' Resets the form without touching stored data, apart from what the checkbox uncheck handlers
    ''' do.
    ''' </summary>
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        clear()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A second button wired to the same form reset as BtnClear.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        clear()
    End Sub

    ''' <summary>
    ''' Empties the shared office binding source so the next OfficeDesigDataset call starts from an
    ''' empty list.
    ''' </summary>
    Private Sub CreateUser_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ClassOfficeDesignationDatasetBindingSource.Clear()
    End Sub

    ''' <summary>
    ''' Shows the permission panels only for "Encoder" and hides them for "Administrator". Any other
    ''' role text leaves their visibility unchanged.
    ''' </summary>
    Private Sub ComboBoxRole_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxRole.SelectedIndexChanged
        If ComboBoxRole.Text = "Administrator" Then
            Labeluserpermission.Hide()
            Labeluserperm.Hide()
            Panel1.Hide()
            Panel2.Hide()
        ElseIf ComboBoxRole.Text = "Encoder" Then
            Labeluserpermission.Show()
            Labeluserperm.Show()
            Panel1.Show()
            Panel2.Show()
        End If
    End Sub

    ''' <summary>
    ''' These handlers run on user clicks and also when code sets Checked, as clear and
    ''' Display_userpermission do. Each one routes to the method that keeps ListViewPermission, and
    ''' any stored row, in step with its box.
    ''' </summary>
    Private Sub CheckBoxEC1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEC1.CheckedChanged
        ExternalUserPermission1()
    End Sub

    Private Sub CheckBoxEC2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEC2.CheckedChanged
        ExternalUserPermission2()
    End Sub

    Private Sub CheckBoxEC3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEC3.CheckedChanged
        ExternalUserPermission3()
    End Sub

    Private Sub CheckBoxEC5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEC5.CheckedChanged
        ExternalUserPermission5()
    End Sub

    Private Sub CheckBoxEC6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEC6.CheckedChanged
        ExternalUserPermission6()
    End Sub

    Private Sub CheckBoxIC1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxIC1.CheckedChanged
        InternalUserPermission1()
    End Sub

    Private Sub CheckBoxIC2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxIC2.CheckedChanged
        InternalUserPermission2()
    End Sub

    Private Sub CheckBoxIC4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxIC4.CheckedChanged
        InternalUserPermission4()
    End Sub
End Class
End Namespace
