Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit
Imports D = JobsDriver

''' <summary>
''' The rules the jobs rest on: the permissions that enable MainMenu's buttons, required fields,
''' and the status steps that refuse to move on while a route is still open.
''' </summary>
<Collection("VB program UI")>
Public Class RulesTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        D.CloseAll()
    End Sub

    <Fact>
    Public Sub Permissions_EncoderGetsOnlyTheStepsGrantedToHim()
        Dim userName = D.Unique("perm")
        D.Exec("INSERT INTO table_login (Name, UserName, Password, OfficeAssignment, Role) VALUES ('Perm Encoder', @p0, 'x', '', 'Encoder')", userName)
        Dim id = CStr(D.Scalar("SELECT ID FROM table_login WHERE UserName = @p0", userName))
        For Each permission In {"EC_Step1", "IC_Step2"}
            D.Exec("INSERT INTO table_userpermission (User_ID, User_Name, PermissionType, User_Permission) VALUES (@p0, @p1, @p2, '1')", id, userName, permission)
        Next
        Dim enabled As New List(Of String)
        Dim buttons = {"ButtonReceiving", "ButtonIndorsement", "ButtonEA", "ButtonECD", "ButtonECCMS", "ButtonECArch", "ButtonLogD", "ButtonICD", "ButtonICCMS", "ButtonICArch"}

        D.Run(Sub()
                  Dim menu = D.ShowMainMenu(userName, "x")
                  enabled.AddRange(buttons.Where(Function(b) D.Member(Of Button)(menu, b).Enabled))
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
                  Dim menu = D.ShowMainMenu()
                  For Each b In {"ButtonReceiving", "ButtonIndorsement", "ButtonEA", "ButtonECD", "ButtonECCMS", "ButtonECArch", "ButtonLogD", "ButtonICD", "ButtonICCMS", "ButtonICArch"}
                      If Not D.Member(Of Button)(menu, b).Enabled Then disabled.Add(b)
                  Next
              End Sub)
        Assert.Empty(disabled)
    End Sub

    <Fact>
    Public Sub ReceiveLetter_SubjectLeftEmpty_RefusedWithoutTakingANumber()
        Dim last = CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1"))
        Dim office = D.Unique("NoSubject")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonReceiving"),
              D.OnForm("ReceiveDocument", Sub(f)
                                              D.SetText(f, "TextBoxFrom", office)
                                              D.SetText(f, "TextBoxSubject", "")
                                              D.SetText(f, "TextBoxNameOfReceiver", "Clerk")
                                              D.Click(f, "ButtonSave")
                                          End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("ReceiveDocument", Sub(f) D.Click(f, "ButtonCancel")))

        Assert.Equal({"Please specify Subject of Received Document"}, D.Messages)
        Assert.Equal(0L, CLng(D.Scalar("SELECT COUNT(*) FROM table_receivedocu WHERE FromOffice = @p0", office)))
        Assert.Equal(last, CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub InternalArchiving_ShelfNoLeftEmpty_Refused()
        Dim logNo = D.Unique("IN")
        D.Exec("INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, InternalRemarks, Status) VALUES ('INTERNALLogNo', @p0, 'Title', 'Subject', '', 'COMPLETED')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonICArch"),
              D.OnForm("IC_Archiving", Sub(f)
                                           D.DoubleClickRow(f, "ListView1", 1, logNo)
                                           D.Click(f, "ButtonSave")
                                       End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("IC_Archiving", Sub(f) f.Close()))

        Assert.Equal({"Please specify Shelf No"}, D.Messages)
        Assert.Equal("COMPLETED", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        Assert.Equal(0L, CLng(D.Scalar("SELECT COUNT(*) FROM table_archiving WHERE LogNo = @p0", logNo)))
    End Sub

    <Fact>
    Public Sub InternalDissemination_RoutePending_DocumentNotTaggedSent()
        Dim logNo = D.Unique("IN")
        D.Exec("INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, InternalRemarks, Status) VALUES ('INTERNALLogNo', @p0, 'Title', 'Subject', '', 'Logged')", logNo)
        D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'INTERNALLogNo', 'Delivered Office', 'SENT'), (@p0, 'INTERNALLogNo', 'Waiting Office', 'Pending')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonICD"),
              D.OnForm("InternalDoc_Dissemination", Sub(f)
                                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                        D.Click(f, "ButtonSave")
                                                    End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("InternalDoc_Dissemination", Sub(f) f.Close()))

        Assert.Equal({"There are still communications in LOG NUMBER: " & logNo & " not marked as sent"}, D.Messages)
        Assert.Equal("Logged", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub ExternalArchiving_RouteStillSent_NotFiled()
        Dim logNo = D.Unique("EX")
        D.Exec("INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, InternalRemarks, Status) VALUES ('EXTERNALLogNo', @p0, 'Office', 'Subject', '', 'COMPLETED')", logNo)
        D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'EXTERNALLogNo', 'Slow Office', 'SENT')", logNo)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonECArch"),
              D.OnForm("Archiving", Sub(f)
                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                        D.SetText(f, "TextBoxShelfNo", "Z-9")
                                        D.Click(f, "ButtonSave")
                                    End Sub),
              D.Answer(DialogResult.OK),
              D.OnForm("Archiving", Sub(f) f.Close()))

        Assert.Equal({"There are still communications in LOG NUMBER: " & logNo & " not marked as COMPLETED"}, D.Messages)
        Assert.Equal("COMPLETED", D.Scalar("SELECT Status FROM table_receivedocu WHERE LogNo = @p0", logNo))
    End Sub
End Class
