' Displays a main menu whose notification badges show how many external and internal documents sit
' at each workflow status, and whose buttons and menu items open the screens for each step. Each
' Count… routine runs one COUNT(*) query over the shared CONNECTION, Query and comm objects, then
' writes the number into a label that shows only when it is non-zero. Timer1_Tick runs all eight
' counts once a 30-second target time passes, then re-arms that target through Timer(). On load,
' Display_userpermission locks an Encoder's controls and re-enables them from rows in
' table_userpermission. Closing the form brings back the Login form with cleared fields.
Imports MySql.Data.MySqlClient

Namespace CMS
Public Class MainMenu

    ''' <summary>
    ''' Latest badge values for external documents, one per workflow stage, overwritten on each
    ''' refresh.
    ''' </summary>
    Dim CountIndorse As Integer
    Dim CountEA As Integer
    Dim CountD As Integer
    Dim CountCMS As Integer
    Dim CountArchiving As Integer

    ''' <summary>
    ''' Counts external documents that are Logged or Acted, so both statuses feed one badge.
    ''' </summary>
    Sub CountForIndorsementItems()
        'ForIndorsement Counter every 30seconds
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedocu WHERE (Status = 'Logged'  or Status = 'Acted') AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        ' ExecuteScalar returns the single COUNT(*) value as an Object, which is implicitly
        ' converted to Integer here.
        CountIndorse = comm.ExecuteScalar
        LabelENDnotif.Text = CountIndorse
        ' A zero count hides the badge instead of showing "0"; for example, 3 matching rows show
        ' "3" and make the label visible.
        If CountIndorse = 0 Then
            LabelENDnotif.Visible = False
        Else
            LabelENDnotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the indorsement count, but only status ForSignature is counted.
    ''' </summary>
    Sub CountEAItems() ' COUNT FOR EXECUTIVE ACTION(OR TRANFER TO DISSEMINATION) EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedocu WHERE Status = 'ForSignature' AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        CountEA = comm.ExecuteScalar
        LabelEAnotif.Text = CountEA
        If CountEA = 0 Then
            LabelEAnotif.Visible = False
        Else
            LabelEAnotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Counts external documents with status Signed.
    ''' </summary>
    Sub CountDisseItems() ' COUNT FOR DISSEMIANTION EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedocu WHERE Status = 'Signed' AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        CountD = comm.ExecuteScalar
        LabelDNotif.Text = CountD
        If CountD = 0 Then
            LabelDNotif.Visible = False
        Else
            LabelDNotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Counts external documents that are either SENT or ForCompletion.
    ''' </summary>
    Sub CountCMSItems() ' COUNT FOR CMS ADMINSTRATOR EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedocu WHERE (Status = 'SENT' or Status = 'ForCompletion') AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        CountCMS = comm.ExecuteScalar
        LabelCMSnotif.Text = CountCMS
        If CountCMS = 0 Then
            LabelCMSnotif.Visible = False
        Else
            LabelCMSnotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Counts external documents with status COMPLETED.
    ''' </summary>
    Sub CountArchivingItems() ' COUNT FOR ARCHIVING EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedocu WHERE Status = 'COMPLETED' AND LogName = 'EXTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        CountArchiving = comm.ExecuteScalar
        LabelArchivingNotif.Text = CountArchiving
        If CountArchiving = 0 Then
            LabelArchivingNotif.Visible = False
        Else
            LabelArchivingNotif.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Badge values for internal documents, which come from table_receivedinternaldocu and LogName
    ''' 'INTERNALLogNo' rather than the external table.
    ''' </summary>
    Dim IC_CountD As Integer
    Dim IC_CountCMS As Integer
    Dim IC_CountArchiving As Integer

    ''' <summary>
    ''' Internal dissemination badge: counts internal documents still at status Logged.
    ''' </summary>
    Sub IC_CountDisseItems() ' COUNT FOR DISSEMIANTION EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedinternaldocu WHERE Status = 'Logged' AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        IC_CountD = comm.ExecuteScalar
        LabelICDNotif.Text = IC_CountD
        If IC_CountD = 0 Then
            LabelICDNotif.Visible = False
        Else
            LabelICDNotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Internal administrator badge: counts internal documents with status SENT.
    ''' </summary>
    Sub IC_CountCMSItems() ' COUNT FOR CMS ADMINSTRATOR EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedinternaldocu WHERE Status = 'SENT' AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        IC_CountCMS = comm.ExecuteScalar
        LabelICCMSNotif.Text = IC_CountCMS
        If IC_CountCMS = 0 Then
            LabelICCMSNotif.Visible = False
        Else
            LabelICCMSNotif.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Internal archiving badge: counts internal documents with status COMPLETED.
    ''' </summary>
    Sub IC_CountArchivingItems() ' COUNT FOR ARCHIVING EVERY 30 SEC
        CONNECTION.Close()
        CONNECTION.Open()
        Query = "SELECT COUNT(*) FROM table_receivedinternaldocu WHERE Status = 'COMPLETED' AND LogName = 'INTERNALLogNo'"
        comm = New MySqlCommand(Query, CONNECTION)
        IC_CountArchiving = comm.ExecuteScalar
        LabelICArchNotif.Text = IC_CountArchiving
        If IC_CountArchiving = 0 Then
            LabelICArchNotif.Visible = False
        Else
            LabelICArchNotif.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Length of one refresh cycle; Timer1_Tick compares the clock against TargetDT instead of
    ''' counting ticks.
    ''' </summary>
    Dim CountDownFrom As New TimeSpan(0, 0, 30) ' Set the target countdown time here.
    Dim TargetDT As DateTime
    ''' <summary>
    ''' Re-arms the countdown: TargetDT becomes now plus 30 seconds, and Timer1 polls every 10 ms
    ''' until that moment passes, so one cycle is about 3000 ticks.
    ''' </summary>
    Sub Timer()
        'Run the countdown for 30 seconds regardless of the tick interval.
        Timer1.Interval = 10
        TargetDT = DateTime.Now.Add(CountDownFrom)
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Only the Encoder role is restricted here; for any other LblRole text, every control keeps
    ''' its designer state.
    ''' </summary>
    Sub Display_userpermission()
        'Display User Permission
        If LblRole.Text = "Encoder" Then
            ' An Encoder starts with every workflow button disabled and these menus hidden; the
            ' loop below turns on only what the permission rows grant.
            UTILITIESToolStripMenuItem.Visible = False
            RePrintToolStripMenuItem.Visible = False
            AddOfficeDessiminationDestinationToolStripMenuItem.Visible = False
            ArchiveToolStripMenuItem.Visible = False
            ButtonReceiving.Enabled = False
            ButtonIndorsement.Enabled = False
            ButtonEA.Enabled = False
            ButtonECD.Enabled = False
            ButtonECCMS.Enabled = False
            ButtonECArch.Enabled = False
            ButtonLogD.Enabled = False
            ButtonICD.Enabled = False
            ButtonICCMS.Enabled = False
            ButtonICArch.Enabled = False

            ' The user is matched by the ID and name held in LabelID and LabelUserN, passed as
            ' parameters.
            CONNECTION.Close()
            CONNECTION.Open()
            ' LIKE treats % or _ inside those label values as wildcards, so such values could
            ' match more than one user.
            Query = "SELECT * FROM table_userpermission WHERE USER_ID LIKE @UserID AND User_Name LIKE @UserName"
            comm = New MySqlCommand(Query, CONNECTION)
            comm.Parameters.AddWithValue("@UserID", LabelID.Text)
            comm.Parameters.AddWithValue("@UserName", LabelUserN.Text)
            Reader = comm.ExecuteReader
            Dim ListPermission As ListViewItem
            Dim ListPermission1 As ListViewItem
            ' Each row becomes one list item, with PermissionType as the item text and
            ' User_Permission as its subitem; the list is not cleared first, so a second call
            ' would append rows.
            While Reader.Read
                ListPermission = ListViewPermission.Items.Add(Convert.ToString(Reader.Item("PermissionType")))
                ListPermission.SubItems.Add(Convert.ToString(Reader.Item("User_Permission")))
            End While
            Reader.Close()
            ' Grants only add access: several rows, or duplicate rows, just set the same controls
            ' to enabled or visible again.
            For Each ListPermission1 In ListViewPermission.Items
                ' SubItems(0) is the item's own text, so this compares PermissionType. For
                ' example, an "EC_Step2" row enables ButtonIndorsement and shows the
                ' add-destination menu.
                If ListPermission1.SubItems(0).Text = "EC_Step1" Then
                    ButtonReceiving.Enabled = True
                    RePrintToolStripMenuItem.Visible = True
                ElseIf ListPermission1.SubItems(0).Text = "EC_Step2" Then
                    ButtonIndorsement.Enabled = True
                    AddOfficeDessiminationDestinationToolStripMenuItem.Visible = True
                ElseIf ListPermission1.SubItems(0).Text = "EC_Step3" Then
                    ButtonEA.Enabled = True
                ElseIf ListPermission1.SubItems(0).Text = "EC_Step5" Then
                    ButtonECD.Enabled = True
                ElseIf ListPermission1.SubItems(0).Text = "EC_Step6" Then
                    ButtonECArch.Enabled = True
                    ArchiveToolStripMenuItem.Visible = True
                ElseIf ListPermission1.SubItems(0).Text = "IC_Step1" Then
                    ButtonLogD.Enabled = True
                    RePrintToolStripMenuItem.Visible = True
                ElseIf ListPermission1.SubItems(0).Text = "IC_Step2" Then
                    ButtonICD.Enabled = True
                ElseIf ListPermission1.SubItems(0).Text = "IC_Step4" Then
                    ButtonICArch.Enabled = True
                    ArchiveToolStripMenuItem.Visible = True
                End If
            Next ListPermission1
        End If
    End Sub
    Private Sub CreateOfficeAssignmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateOfficeAssignmentToolStripMenuItem.Click
        Create_Office_Assignment.ShowDialog()

    End Sub
    Private Sub CREATEUSERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CREATEUSERToolStripMenuItem.Click
        CreateUser.ShowDialog()
    End Sub

    Private Sub OfficeDessiminationDestinationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeDessiminationDestinationToolStripMenuItem.Click
        OfficeDestination.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler and the next five have no Handles clause, so nothing in this class connects
    ''' them to a menu event.
    ''' </summary>
    Private Sub ReceiveDocumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReceiveDocument.ShowDialog()
    End Sub

    Private Sub ForIndorsementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ForIndorsement.ShowDialog()
    End Sub

    Private Sub ExecutiveActionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExecutiveAction.ShowDialog()
    End Sub

    Private Sub DisseminationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Disseminations.ShowDialog()
    End Sub

    Private Sub CMSAdministratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CMSAdministrator.ShowDialog()
    End Sub

    Private Sub ArchivingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Archiving.ShowDialog()
    End Sub

    Private Sub SearchComsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchComsToolStripMenuItem.Click
        SearchCommunication.ShowDialog()
    End Sub
    ''' <summary>
    ''' All eight badges start hidden, so none shows until the first refresh finds a non-zero count.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'COUNT FOR NOTIFICATION
        LabelENDnotif.Visible = False
        LabelEAnotif.Visible = False
        LabelDNotif.Visible = False
        LabelCMSnotif.Visible = False
        LabelArchivingNotif.Visible = False
        LabelICDNotif.Visible = False
        LabelICArchNotif.Visible = False
        LabelICCMSNotif.Visible = False
        'DISPLAY USER PERMISSION
        Display_userpermission()

    End Sub
    ''' <summary>
    ''' Fires every 10 ms once started; it does nothing until the 30-second target is reached.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A positive remaining time means the cycle has not finished yet.
        If TargetDT.Subtract(DateTime.Now).TotalMilliseconds > 0 Then
            'Timer not finished yet 
        Else 'timer finished
            ' Stopping first keeps ticks from queuing up while the eight database queries run on
            ' the UI thread.
            Timer1.Stop()
            CountForIndorsementItems()
            CountEAItems()
            CountDisseItems()
            CountCMSItems()
            CountArchivingItems()
            IC_CountDisseItems()
            IC_CountCMSItems()
            IC_CountArchivingItems()
            ' Restarts the timer, and Timer() then sets a new 30-second target, so the next
            ' refresh is measured from when these queries finished.
            Timer1.Enabled = True
            Timer()
        End If
    End Sub

    ''' <summary>
    ''' The step buttons below each open their screen modally, so the main menu waits until that
    ''' dialog closes.
    ''' </summary>
    Private Sub ButtonReceiving_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceiving.Click
        ReceiveDocument.ShowDialog()
    End Sub

    Private Sub ButtonIndorsement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIndorsement.Click
        ForIndorsement.ShowDialog()
    End Sub

    Private Sub ButtonEA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEA.Click
        ExecutiveAction.ShowDialog()
    End Sub

    Private Sub ButtonECD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonECD.Click
        Disseminations.ShowDialog()
    End Sub

    Private Sub ButtonECCMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonECCMS.Click
        CMSAdministrator.ShowDialog()
    End Sub

    Private Sub ButtonECArch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonECArch.Click
        Archiving.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clock label in month/day/year order with a 12-hour time and an AM/PM marker; how often it
    ''' updates depends on Timer2's interval.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'LOCAL DATE AND TIME
        LabelDateTime.Text = DateTime.Now.ToString("MM/dd/yyyy, hh:mm tt")
    End Sub

    Private Sub ButtonLogD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogD.Click
        LogDocument.ShowDialog()
    End Sub

    Private Sub ButtonICD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonICD.Click
        InternalDoc_Dissemination.ShowDialog()
    End Sub

    Private Sub ButtonICCMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonICCMS.Click
        IC_CMSadministrator.ShowDialog()
    End Sub

    Private Sub ButtonICArch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonICArch.Click
        IC_Archiving.ShowDialog()
    End Sub

    Private Sub SearchInternalCMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchInternalCMSToolStripMenuItem.Click
        SearchInternalComm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Logging out requires a Yes answer; No returns with the menu still open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'LOG OUT
        Dim logout As DialogResult
        logout = MessageBox.Show("Are you sure want to log out?", "Logout", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If logout = Windows.Forms.DialogResult.Yes Then
            ' Closing raises MainMenu_FormClosed, which also shows and clears Login, so the lines
            ' after this repeat that work.
            Me.Close()
            Login.txtusern.Clear()
            Login.txtpass.Clear()
            Login.txtusern.Focus()
            Login.Show()
        Else
            Return
        End If
    End Sub

    Private Sub EXITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub CancelCommunicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelCommunicationToolStripMenuItem.Click
        CancelCommunication.ShowDialog()
    End Sub

    Private Sub CancelInternalCommunicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelInternalCommunicationToolStripMenuItem.Click
        CancelInternalComm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs however the form is closed, so the window's close button also returns the user to a
    ''' cleared Login form.
    ''' </summary>
    Private Sub MainMenu_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Login.Show()
        Login.txtusern.Clear()
        Login.txtpass.Clear()
        Login.txtusern.Focus()
    End Sub

    Private Sub RePrintExternalCapsuleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RePrintExternalCapsuleToolStripMenuItem.Click
        RePrintExternalCapsule.ShowDialog()
    End Sub

    Private Sub AddOfficeDessiminationDestinationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddOfficeDessiminationDestinationToolStripMenuItem.Click
        OfficeDestination.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same Archive menu item that Display_userpermission shows for EC_Step6 or IC_Step4 grants.
    ''' </summary>
    Private Sub ArchiveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchiveToolStripMenuItem.Click
        ArchivingDetails.ShowDialog()
    End Sub
End Class
End Namespace
