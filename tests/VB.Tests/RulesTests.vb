Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit
Imports D = JobsDriver

''' <summary>
''' The rules the jobs rest on: the permissions that enable MainMenu's buttons, required fields,
''' the status steps that refuse to move on while a route is still open, and the lookups that
''' pick a user, a date range or a letter.
''' </summary>
<Collection("VB program UI")>
Public Class RulesTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        D.CloseAll()
    End Sub

    <Fact>
    Public Sub Permissions_EncoderGetsOnlyTheStepsGrantedToHim()
        ' The user is inserted straight into the tables, so each run needs its own user name to
        ' avoid clashing with rows left from earlier runs.
        Dim userName = D.Unique("perm")
        D.Exec("INSERT INTO table_login (Name, UserName, Password, OfficeAssignment, Role) VALUES ('Perm Encoder', @p0, 'x', '', 'Encoder')", userName)
        ' Scalar returns an Object. The ID is turned into a string so it can be passed as User_ID
        ' for the permission rows.
        Dim id = CStr(D.Scalar("SELECT ID FROM table_login WHERE UserName = @p0", userName))
        ' Each permission is granted with the value '1'. The expected result maps EC_Step1 to
        ' ButtonReceiving and IC_Step2 to ButtonICD. RePrint is also expected, while the
        ' Administrative and Archive menus stay hidden.
        For Each permission In {"EC_Step1", "IC_Step2"}
            D.Exec("INSERT INTO table_userpermission (User_ID, User_Name, PermissionType, User_Permission) VALUES (@p0, @p1, @p2, '1')", id, userName, permission)
        Next
        Dim enabled As New List(Of String)
        ' Order matters: Assert.Equal compares sequences, so the enabled list follows this array's
        ' order, followed by the menu items in the order they are tested below.
        Dim buttons = {"ButtonReceiving", "ButtonIndorsement", "ButtonEA", "ButtonECD", "ButtonECCMS", "ButtonECArch", "ButtonLogD", "ButtonICD", "ButtonICCMS", "ButtonICArch"}

        D.Run(Sub()
                  Dim menu = D.ShowMainMenu(userName, "x")
                  enabled.AddRange(buttons.Where(Function(b) D.Member(Of Button)(menu, b).Enabled))
                  ' Available is used instead of Visible because a ToolStripMenuItem reports
                  ' Visible as False while its parent drop-down is closed. Available reflects
                  ' whether the item is set to be shown.
                  If D.Member(Of ToolStripMenuItem)(menu, "RePrintToolStripMenuItem").Available Then enabled.Add("RePrint")
                  If D.Member(Of ToolStripMenuItem)(menu, "UTILITIESToolStripMenuItem").Available Then enabled.Add("Administrative")
                  If D.Member(Of ToolStripMenuItem)(menu, "ArchiveToolStripMenuItem").Available Then enabled.Add("Archive")
              End Sub)

        Assert.Equal({"ButtonReceiving", "ButtonICD", "RePrint"}, enabled)
    End Sub

    <Fact>
    Public Sub Permissions_AdministratorKeepsEveryStep()
        Dim disabled As New List(Of String)
        D.Run(Sub()
                  ' With no arguments, ShowMainMenu logs in as its default user. No permission
                  ' rows are added here, yet every step button is expected to be enabled.
                  Dim menu = D.ShowMainMenu()
                  For Each b In {"ButtonReceiving", "ButtonIndorsement", "ButtonEA", "ButtonECD", "ButtonECCMS", "ButtonECArch", "ButtonLogD", "ButtonICD", "ButtonICCMS", "ButtonICArch"}
                      If Not D.Member(Of Button)(menu, b).Enabled Then disabled.Add(b)
                  Next
              End Sub)
        Assert.Empty(disabled)
    End Sub

    <Fact>
    Public Sub ReceiveLetter_SubjectLeftEmpty_RefusedWithoutTakingANumber()
        ' The sequence is read before the attempt so the test can show that a refused save does
        ' not use up a number.
        Dim last = CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1"))
        Dim office = D.Unique("NoSubject")

        ' Run takes the opening action first, then one handler for each window expected, in order:
        ' fill the form, acknowledge the message, cancel the form.
        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonReceiving"),
              D.OnForm("ReceiveDocument", Sub(f)
                                              D.SetText(f, "TextBoxFrom", office)
                                              ' Every other field is filled, so the empty subject
                                              ' is the only reason for the refusal.
                                              D.SetText(f, "TextBoxSubject", "")
                                              D.SetText(f, "TextBoxNameOfReceiver", "Clerk")
                                              D.Click(f, "ButtonSave")
                                          End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("ReceiveDocument", Sub(f) D.Click(f, "ButtonCancel")))

        Assert.Equal({"Please specify Subject of Received Document"}, D.Messages)
        ' The office name is unique, so a count of zero covers only this test's attempt.
        Assert.Equal(0L, CLng(D.Scalar("SELECT COUNT(*) FROM table_receivedocu WHERE FromOffice = @p0", office)))
        ' An equal value shows that no sequence number was taken.
        Assert.Equal(last, CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub InternalArchiving_ShelfNoLeftEmpty_Refused()
        Dim logNo = D.Unique("IN")
        ' The document is seeded as COMPLETED. That status must still be there after the refused
        ' save.
        D.Exec("INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, InternalRemarks, Status) VALUES ('INTERNALLogNo', @p0, 'Title', 'Subject', '', 'COMPLETED')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonICArch"),
              D.OnForm("IC_Archiving", Sub(f)
                                           ' Selects the row whose column 1 holds logNo, so rows
                                           ' from other tests in the list are ignored.
                                           D.DoubleClickRow(f, "ListView1", 1, logNo)
                                           ' Shelf No is never filled, which triggers the refusal.
                                           D.Click(f, "ButtonSave")
                                       End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("IC_Archiving", Sub(f) f.Close()))

        Assert.Equal({"Please specify Shelf No"}, D.Messages)
        Assert.Equal("COMPLETED", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        ' Besides the unchanged status, no archive row may exist for this log number.
        Assert.Equal(0L, CLng(D.Scalar("SELECT COUNT(*) FROM table_archiving WHERE LogNo = @p0", logNo)))
    End Sub

    <Fact>
    Public Sub InternalDissemination_RoutePending_DocumentNotTaggedSent()
        Dim logNo = D.Unique("IN")
        D.Exec("INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, InternalRemarks, Status) VALUES ('INTERNALLogNo', @p0, 'Title', 'Subject', '', 'Logged')", logNo)
        ' One route is SENT and one is Pending. The single Pending route is enough to block
        ' tagging the document as sent.
        D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'INTERNALLogNo', 'Delivered Office', 'SENT'), (@p0, 'INTERNALLogNo', 'Waiting Office', 'Pending')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonICD"),
              D.OnForm("InternalDoc_Dissemination", Sub(f)
                                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                        D.Click(f, "ButtonSave")
                                                    End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("InternalDoc_Dissemination", Sub(f) f.Close()))

        Assert.Equal({"There are still communications in LOG NUMBER: " & logNo & " not marked as sent"}, D.Messages)
        ' The document keeps its Logged status, so the dissemination step did not go through.
        Assert.Equal("Logged", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub ExternalArchiving_RouteStillSent_NotFiled()
        Dim logNo = D.Unique("EX")
        D.Exec("INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, InternalRemarks, Status) VALUES ('EXTERNALLogNo', @p0, 'Office', 'Subject', '', 'COMPLETED')", logNo)
        ' The only route is SENT rather than COMPLETED, which blocks external archiving.
        D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'EXTERNALLogNo', 'Slow Office', 'SENT')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonECArch"),
              D.OnForm("Archiving", Sub(f)
                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                        ' The shelf number is filled in this time, so the open
                                        ' route is the only thing that blocks filing.
                                        D.SetText(f, "TextBoxShelfNo", "Z-9")
                                        D.Click(f, "ButtonSave")
                                    End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("Archiving", Sub(f) f.Close()))

        Assert.Equal({"There are still communications in LOG NUMBER: " & logNo & " not marked as COMPLETED"}, D.Messages)
        Assert.Equal("COMPLETED", D.Scalar("SELECT Status FROM table_receivedocu WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub CreateUser_TakenUserNameTypedWithATrailingSpace_Refused()
        Dim userName = D.Unique("taken")
        ' The first holder is seeded directly. The form then tries the same name with a space
        ' added at the end.
        D.Exec("INSERT INTO table_login (Name, UserName, Password, OfficeAssignment, Role) VALUES ('First Holder', @p0, 'x', '', 'Administrator')", userName)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "CREATEUSERToolStripMenuItem"),
              D.OnForm("CreateUser", Sub(f)
                                         D.SetText(f, "TextFirstN", "Second Holder")
                                         ' The trailing space must not get past the duplicate
                                         ' check.
                                         D.SetText(f, "Textusername", userName & " ")
                                         D.SetText(f, "Textpass", "pw")
                                         D.SetText(f, "TextCpass", "pw")
                                         D.Member(Of ComboBox)(f, "ComboBoxRole").SelectedItem = "Administrator"
                                         D.Click(f, "BtnAdd")
                                     End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CreateUser", Sub(f) D.Click(f, "BtnCancel")))

        Assert.Equal({"Save User Login?", "Username already exist!"}, D.Messages)
        ' GROUP_CONCAT joins the Name of every row with this user name. A second saved user would
        ' make the result "First Holder,Second Holder" instead of just "First Holder".
        Assert.Equal("First Holder", D.Scalar("SELECT GROUP_CONCAT(Name) FROM table_login WHERE UserName = @p0", userName))
    End Sub

    <Fact>
    Public Sub ArchiveSearch_DateRangeOverAYearEnd_FindsTheEntriesOfBothYears()
        Dim logNo = D.Unique("AR")
        ' The dates are stored as month/day/year text. Two of the three entries fall inside the
        ' chosen range, one on each side of the year end. The third falls after the range.
        For Each day In {"12/20/2024", "01/10/2025", "02/01/2025"}
            D.Exec("INSERT INTO table_archiving (LogNo, LogName, ShelfNo, DocType, Subject, Encoder, DateStamp, TimeStamp, Remarks) VALUES (@p0, 'EXTERNALLogNo', 'A-1', 'Treasury', 'Receipts', 'Seeder', @p1, '10:00 AM', '')", logNo, day)
        Next
        Dim found As List(Of String) = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ArchiveToolStripMenuItem"),
              D.OnForm("ArchivingDetails", Sub(f)
                                               ' The date pickers filter the search only when this
                                               ' box is checked.
                                               D.Member(Of CheckBox)(f, "CheckBoxFilterByDate").Checked = True
                                               D.Member(Of DateTimePicker)(f, "DateTimePickerFROM").Value = New Date(2024, 12, 15)
                                               D.Member(Of DateTimePicker)(f, "DateTimePickerTO").Value = New Date(2025, 1, 15)
                                               ' The unique log number limits the results to this
                                               ' test's three entries.
                                               D.SetText(f, "TextBoxLogNo", logNo)
                                               D.Click(f, "ButtonSearch")
                                               ' Reads column 4 of each row. The expected values
                                               ' show that it holds the date stamp and time stamp
                                               ' joined by a space.
                                               found = D.Rows(f, "ListView1", 4)
                                               f.Close()
                                           End Sub))

        ' Both years are found, while the entry after the range is left out. The expected order
        ' follows the order the entries were inserted.
        Assert.Equal({"12/20/2024 10:00 AM", "01/10/2025 10:00 AM"}, found)
    End Sub

    <Fact>
    Public Sub ReprintExternalCapsule_LogNumberThatBeginsAnotherOne_OpensItsOwnLetter()
        Dim logNo = D.Unique("EX")
        ' The second log number starts with the first one, so a search that matches by prefix
        ' lists both entries.
        For Each entry In {logNo, logNo & "0"}
            ' CONCAT gives each entry a FromOffice built from its own log number, so the text
            ' shown on the form reveals which letter was opened.
            D.Exec("INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, DateReceived, TimeReceived, InternalRemarks, Status) VALUES ('EXTERNALLogNo', @p0, CONCAT('Office of ', @p0), 'Request', '02/03/2025', '08:15 AM', '', 'Logged')", entry)
        Next
        Dim shown As String = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "RePrintExternalCapsuleToolStripMenuItem"),
              D.OnForm("RePrintExternalCapsule", Sub(f)
                                                     D.SetText(f, "TextBoxLogNo", logNo)
                                                     D.Click(f, "ButtonSearch")
                                                     ' Double-clicking the row with the exact log number
                                                     ' must open that letter, not the longer one that
                                                     ' starts with the same characters.
                                                     D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                     shown = D.GetText(f, "TextBoxFrom")
                                                     f.Close()
                                                 End Sub))

        Assert.Equal("Office of " & logNo, shown)
    End Sub
End Class
