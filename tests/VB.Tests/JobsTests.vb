Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit
Imports D = JobsDriver

''' <summary>
''' One test per job, through the forms as MainMenu opens them, against the program's MariaDB.
''' Each test seeds its own rows under a unique log number, so the tests run again on the same DB.
''' </summary>
<Collection("VB program UI")>
Public Class JobsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new JobsTests for each test and disposes it afterwards, so CloseAll runs after
    ''' every test, whether it passed or failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        D.CloseAll()
    End Sub

    ''' <summary>
    ''' Seeds one internal document under LogName 'INTERNALLogNo' with fixed date, time, receiver
    ''' and encoder, then one destination row per route. Each route is "Office" or "Office|Status",
    ''' and a route with no status gets 'Pending'. For example, "Budget Office|COMPLETED" gives
    ''' ('Budget Office','COMPLETED') and "Legal Office" gives ('Legal Office','Pending'). With no
    ''' routes, only the header row is written.
    ''' </summary>
    Private Shared Sub SeedInternal(logNo As String, title As String, status As String, ParamArray routes() As String)
        ' The title fills both DocuTitle and the derived DocuSubject. A title "Memo X" yields the
        ' subject "Subject of Memo X", which the subject-suggestion test relies on.
        D.Exec("INSERT INTO table_receivedinternaldocu (LogName, LogNo, DocuTitle, DocuSubject, DateReceived, TimeReceived, NameOfReceiver, InternalRemarks, Status, Encoder, TimeStamp) " &
               "VALUES ('INTERNALLogNo', @p0, @p1, CONCAT('Subject of ', @p1), '01/15/2025', '09:30 AM', 'Clerk', '', @p2, 'Seeder', '')", logNo, title, status)
        For Each office In routes
            ' Only the first two parts are read, so anything after a second '|' is dropped. An
            ' office name that contains '|' would be cut at that point.
            Dim parts = office.Split("|"c)
            D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'INTERNALLogNo', @p1, @p2)", logNo, parts(0), If(parts.Length > 1, parts(1), "Pending"))
        Next
    End Sub

    ''' <summary>
    ''' Seeds an external letter under LogName 'EXTERNALLogNo', plus its routes in the same
    ''' "Office|Status" form as SeedInternal. The office argument goes into FromOffice, and the
    ''' subject is "Letter " followed by the log number. The archiving test later expects FromOffice
    ''' back as DocType.
    ''' </summary>
    Private Shared Sub SeedExternal(logNo As String, office As String, status As String, ParamArray routes() As String)
        D.Exec("INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, DateReceived, TimeReceived, ExecAxn, InternalRemarks, Status, Encoder, TimeStamp, NameOfReceiver) " &
               "VALUES ('EXTERNALLogNo', @p0, @p1, CONCAT('Letter ', @p0), '02/03/2025', '08:15 AM', '', '', @p2, 'Seeder', '', 'Clerk')", logNo, office, status)
        For Each route In routes
            Dim parts = route.Split("|"c)
            D.Exec("INSERT INTO table_documentdestinationlog (LogNo, LogName, OfficeDestination, Status) VALUES (@p0, 'EXTERNALLogNo', @p1, @p2)", logNo, parts(0), If(parts.Length > 1, parts(1), "Pending"))
        Next
    End Sub

    ''' <summary>
    ''' The table name is concatenated into the SQL because an identifier cannot be a query
    ''' parameter, and every caller passes a literal table name. Each call in this file is made
    ''' where the seeded log number has a single row in that table.
    ''' </summary>
    Private Shared Function Status(table As String, logNo As String) As String
        Return CStr(D.Scalar("SELECT Status FROM " & table & " WHERE LogNo = @p0", logNo))
    End Function

    ''' <summary>
    ''' Compares the count to exactly 1, so a missing history row and a duplicated one both fail the
    ''' check. Because seeded log numbers are unique per run, rows left by earlier runs cannot be
    ''' counted.
    ''' </summary>
    Private Shared Function HistoryHas(logNo As String, status As String) As Boolean
        Return CLng(D.Scalar("SELECT COUNT(*) FROM table_doculog WHERE LogNo = @p0 AND Status = @p1", logNo, status)) = 1
    End Function

    <Fact>
    Public Sub InternalDissemination_ReceiveAllThenSave_MarksDocumentAndRoutesSent()
        ' A fresh "IN" log number keeps this run's rows apart from earlier runs on the same
        ' database.
        Dim logNo = D.Unique("IN")
        ' The document starts as 'Logged' with two routes, and both routes get 'Pending' because
        ' no status follows either office.
        SeedInternal(logNo, "Memo " & logNo, "Logged", "Budget Office", "Legal Office")

        ' The first delegate opens the main menu and starts the job. The handlers after it are
        ' listed in the order the test expects the forms and dialogs to appear.
        D.Run(Sub()
                  Dim menu = D.ShowMainMenu()
                  D.Click(menu, "ButtonICD")
              End Sub,
              D.OnForm("InternalDoc_Dissemination", Sub(f)
                                                        ' Selects the seeded document's row in the main
                                                        ' list, identified by its log number, so the route
                                                        ' list below it is filled for that document.
                                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                        ' Receive All opens Received_Coms, which the next
                                                        ' handler fills in, so one receiver and one
                                                        ' messenger are applied to both routes at once.
                                                        D.Click(f, "ButtonReceiveAll")
                                                    End Sub),
              D.OnForm("Received_Coms", Sub(f)
                                            D.SetText(f, "TextBoxNameOfReceiver", "Rita Receiver")
                                            D.SetText(f, "TextBoxMessenger", "Mark Messenger")
                                            ' The Yes and OK answers that follow belong to this
                                            ' save, before the test returns to the dissemination
                                            ' form.
                                            D.Click(f, "ButtonSave")
                                        End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("InternalDoc_Dissemination", Sub(f)
                                                        ' Column 5 of the route list must already read SENT
                                                        ' for both routes after the receive step, before the
                                                        ' document itself is saved.
                                                        Assert.Equal({"SENT", "SENT"}, D.Rows(f, "ListViewSelectedOffice", 5))
                                                        D.SetText(f, "TextBoxInternalRemarks", "sent out")
                                                        ' The second save writes the remarks and the
                                                        ' document status. It is again answered Yes and then
                                                        ' OK.
                                                        D.Click(f, "ButtonSave")
                                                    End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("InternalDoc_Dissemination", Sub(f) f.Close()))

        Assert.Equal("SENT", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        Assert.Equal("sent out", D.Scalar("SELECT InternalRemarks FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        ' A count of 2 proves that both routes, not just one, took SENT together with the receiver
        ' and messenger names typed earlier.
        Assert.Equal(2L, CLng(D.Scalar("SELECT COUNT(*) FROM table_documentdestinationlog WHERE LogNo = @p0 AND Status = 'SENT' AND NameOfReceiver = 'Rita Receiver' AND NameOfMessenger = 'Mark Messenger'", logNo)))
        ' The history row carries ReceivedBy 'Administrator', a name the test never types, so that
        ' value comes from the program's side of the save.
        Assert.Equal(1L, CLng(D.Scalar("SELECT COUNT(*) FROM table_doculog WHERE LogNo = @p0 AND Status = 'SENT' AND LogName = 'INTERNALLogNo' AND ReceivedBy = 'Administrator'", logNo)))
    End Sub

    <Fact>
    Public Sub InternalArchiving_ShelfNoGiven_FilesDocumentWithArchiveRow()
        Dim logNo = D.Unique("IN")
        ' The document is seeded as already COMPLETED, with its single route also COMPLETED, so it
        ' is eligible for archiving.
        SeedInternal(logNo, "Order " & logNo, "COMPLETED", "Budget Office|COMPLETED")

        D.Run(Sub()
                  Dim menu = D.ShowMainMenu()
                  D.Click(menu, "ButtonICArch")
              End Sub,
              D.OnForm("IC_Archiving", Sub(f)
                                           D.DoubleClickRow(f, "ListView1", 1, logNo)
                                           D.SetText(f, "TextBoxShelfNo", "S-12")
                                           D.Click(f, "ButtonSave")
                                       End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("IC_Archiving", Sub(f)
                                           ' After filing, the log number must be gone from column
                                           ' 1 of the list, so the form refreshes the list once
                                           ' the save succeeds.
                                           Assert.DoesNotContain(logNo, D.Rows(f, "ListView1", 1))
                                           f.Close()
                                       End Sub))

        Assert.Equal("FILED", D.Scalar("SELECT Status FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        ' This reads one value, which works because the document was seeded with a single route.
        Assert.Equal("FILED", D.Scalar("SELECT Status FROM table_documentdestinationlog WHERE LogNo = @p0", logNo))
        ' For internal documents the archive's DocType holds the document title. For example,
        ' shelf "S-12" and title "Order IN…" give "S-12|Order IN…|INTERNALLogNo".
        Assert.Equal("S-12|Order " & logNo & "|INTERNALLogNo",
                     D.Scalar("SELECT CONCAT(ShelfNo, '|', DocType, '|', LogName) FROM table_archiving WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub SearchInternal_ByDocumentTitle_ReportShowsMatchingRows()
        ' A unique title means only this run's two seeded documents can match the search.
        Dim title = D.Unique("Circular")
        SeedInternal(D.Unique("IN"), title, "Logged")
        ' The second match is FILED while the first is Logged, so the search must not filter on
        ' status.
        SeedInternal(D.Unique("IN"), title, "FILED")
        ' A third document with a different title must not appear in the report.
        SeedInternal(D.Unique("IN"), D.Unique("Other"), "Logged")

        Dim shown As List(Of String) = Nothing
        D.Run(Sub()
                  Dim menu = D.ShowMainMenu()
                  D.Click(menu, "SearchInternalCMSToolStripMenuItem")
              End Sub,
              D.OnForm("SearchInternalComm", Sub(f)
                                                 D.SetText(f, "TextBoxDocuTitle", title)
                                                 D.Click(f, "ButtonPrint")
                                             End Sub),
              D.OnForm("InternalCommunicationReportViewer", Sub(f)
                                                                Dim rows = D.Member(Of BindingSource)(f, "ClassReceivingReportDatasetBindingSource")
                                                                ' The report's binding source holds
                                                                ' ClassReceivingReportDataset rows, and for this
                                                                ' report DocHeader carries the document title.
                                                                shown = rows.Cast(Of CMS.ClassReceivingReportDataset)().Select(Function(r) r.DocHeader).ToList()
                                                                f.Close()
                                                            End Sub),
              D.OnForm("SearchInternalComm", Sub(f) D.Click(f, "ButtonCancel")))

        ' An exact two-element sequence is expected: both matching titles and nothing else.
        Assert.Equal({title, title}, shown)
    End Sub

    <Fact>
    Public Sub SearchExternal_ByOfficeAndDateRange_ReportShowsLettersInRange()
        Dim office = D.Unique("Office")
        ' Three letters come from one unique office, with dates stored as MM/dd/yyyy text. The
        ' March range keeps 03/01 and 03/10 and excludes 04/02, which also shows that the start
        ' day itself is included.
        For Each day In {"03/01/2025", "03/10/2025", "04/02/2025"}
            D.Exec("INSERT INTO table_receivedocu (LogName, LogNo, FromOffice, LetterSubject, DateReceived, TimeReceived, InternalRemarks, Status) VALUES ('EXTERNALLogNo', @p0, @p1, 'Request', @p2, '10:00 AM', '', 'Logged')", D.Unique("EX"), office, day)
        Next

        Dim shown As List(Of String) = Nothing
        D.Run(Sub()
                  Dim menu = D.ShowMainMenu()
                  D.Click(menu, "SearchComsToolStripMenuItem")
              End Sub,
              D.OnForm("SearchCommunication", Sub(f)
                                                  ' The date pickers are only applied after this box
                                                  ' is checked.
                                                  D.Member(Of CheckBox)(f, "CheckBoxFilterByDate").Checked = True
                                                  D.Member(Of DateTimePicker)(f, "DateTimePickerFROM").Value = New Date(2025, 3, 1)
                                                  D.Member(Of DateTimePicker)(f, "DateTimePickerTO").Value = New Date(2025, 3, 31)
                                                  D.SetText(f, "TextBoxFromOffice", office)
                                                  D.Click(f, "ButtonPrint")
                                              End Sub),
              D.OnForm("ExReceivingReportViewer", Sub(f)
                                                      Dim rows = D.Member(Of BindingSource)(f, "ClassReceivingReportDatasetBindingSource")
                                                      ' In this report DocHeader carries the sending
                                                      ' office, so each entry reads like "03/01/2025
                                                      ' Office…".
                                                      shown = rows.Cast(Of CMS.ClassReceivingReportDataset)().Select(Function(r) r.DateReceived & " " & r.DocHeader).ToList()
                                                      f.Close()
                                                  End Sub),
              D.OnForm("SearchCommunication", Sub(f) D.Click(f, "ButtonCancel")))

        ' The expected order is by date received, which is also the order the letters were
        ' inserted.
        Assert.Equal({"03/01/2025 " & office, "03/10/2025 " & office}, shown)
    End Sub

    <Fact>
    Public Sub ReceiveLetter_Saved_TakesNextLogNumberAndPrintsReceiptSlip()
        ' Sequence row ID 1 drives the external log numbers. Its year and last number are read
        ' before the run so the new number can be predicted.
        Dim year = CInt(D.Scalar("SELECT Seq_Year FROM sys_sequence WHERE ID = 1"))
        Dim last = CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1"))
        Dim office = D.Unique("Barangay")
        Dim slip As List(Of CMS.ClassPrintReceiveDocuLog) = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonReceiving"),
              D.OnForm("ReceiveDocument", Sub(f)
                                              D.SetText(f, "TextBoxFrom", office)
                                              D.SetText(f, "TextBoxSubject", "Request for assistance")
                                              D.SetText(f, "TextBoxNameOfReceiver", "Clerk One")
                                              D.SetText(f, "TextBoxExecAxn", "For info")
                                              D.Click(f, "ButtonSave")
                                          End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("PrintNote_ReportViewer", Sub(f)
                                                     ' The receipt slip's rows are captured before the
                                                     ' viewer closes, because the assertions run after
                                                     ' the run has finished.
                                                     slip = D.Member(Of BindingSource)(f, "ClassPrintReceiveDocuLogBindingSource").Cast(Of CMS.ClassPrintReceiveDocuLog)().ToList()
                                                     f.Close()
                                                 End Sub),
              D.OnForm("ReceiveDocument", Sub(f) D.Click(f, "ButtonCancel")))

        ' External numbers are year, a dash, then the next sequence value. For example, Seq_Year
        ' 2025 and SequenceNo 41 give "2025-42".
        Dim logNo = year & "-" & (last + 1)
        Assert.Equal(office, D.Scalar("SELECT FromOffice FROM table_receivedocu WHERE LogNo = @p0", logNo))
        Assert.Equal("Logged", Status("table_receivedocu", logNo))
        Assert.True(HistoryHas(logNo, "Logged"))
        ' The sequence must advance by exactly one for a single saved letter.
        Assert.Equal(last + 1, CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 1")))
        ' Single() fails unless the slip holds exactly one row, and that row must show the new log
        ' number and the office typed in.
        Assert.Equal(logNo & " " & office, slip.Single().LogNo & " " & slip.Single().OriginatingOffice)
    End Sub

    <Fact>
    Public Sub TransmittalEndorsement_OfficeChosen_SendsLetterForSignatureWithPendingRoute()
        ' A unique destination office name ensures this test's office is the only one that can
        ' match in the office list.
        Dim logNo = D.Unique("EX")
        Dim office = D.Unique("Destination")
        SeedExternal(logNo, "City Council", "Logged")
        ' The office is added as 'Active' so that it is offered in ListViewListOfOffice.
        D.Exec("INSERT INTO table_destinationoffice (OfficeName, Status) VALUES (@p0, 'Active')", office)

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonIndorsement"),
              D.OnForm("ForIndorsement", Sub(f)
                                             D.DoubleClickRow(f, "ListView1", 1, logNo)
                                             ' Double-clicking an office adds it as a route. No
                                             ' routes were seeded, so the only destination row
                                             ' afterwards is this one.
                                             D.DoubleClickRow(f, "ListViewListOfOffice", 1, office)
                                             D.SetText(f, "TextBoxInternalRemarks", "please sign")
                                             D.Click(f, "ButtonSave")
                                         End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("ForIndorsement", Sub(f) f.Close()))

        Assert.Equal("ForSignature", Status("table_receivedocu", logNo))
        ' The new route must start as 'Pending', and the letter itself moves to 'ForSignature'.
        Assert.Equal(office & "|Pending", D.Scalar("SELECT CONCAT(OfficeDestination, '|', Status) FROM table_documentdestinationlog WHERE LogNo = @p0", logNo))
        Assert.True(HistoryHas(logNo, "ForSignature"))
    End Sub

    <Fact>
    Public Sub ExecutiveAction_Signed_MovesLetterToDissemination()
        Dim logNo = D.Unique("EX")
        ' The letter waits for signature and has one pending route to the Mayor's Office.
        SeedExternal(logNo, "Treasury", "ForSignature", "Mayor's Office")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonEA"),
              D.OnForm("ExecutiveAction", Sub(f)
                                              D.DoubleClickRow(f, "ListView1", 1, logNo)
                                              ' Ticking Signed is what makes the save move the
                                              ' letter from 'ForSignature' to 'Signed'.
                                              D.Member(Of CheckBox)(f, "CheckBoxSigned").Checked = True
                                              D.Click(f, "ButtonSave")
                                          End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("ExecutiveAction", Sub(f) f.Close()))

        Assert.Equal("Signed", Status("table_receivedocu", logNo))
        Assert.True(HistoryHas(logNo, "Signed"))
    End Sub

    <Fact>
    Public Sub ExternalDissemination_OneRouteDelivered_ThenSaveTagsLetterSent()
        Dim logNo = D.Unique("EX")
        ' A signed letter with one pending route to Engineering is the starting point for
        ' dissemination.
        SeedExternal(logNo, "Health Office", "Signed", "Engineering")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonECD"),
              D.OnForm("Disseminations", Sub(f)
                                             D.DoubleClickRow(f, "ListView1", 1, logNo)
                                             ' Double-clicking the route opens ItemReceived for
                                             ' that single office, instead of receiving every
                                             ' route at once.
                                             D.DoubleClickRow(f, "ListViewSelectedOffice", 1, "Engineering")
                                         End Sub),
              D.OnForm("ItemReceived", Sub(f)
                                           D.SetText(f, "TextBoxNameOfReceiver", "Eng Receiver")
                                           D.SetText(f, "TextBoxMessenger", "Runner")
                                           D.Click(f, "ButtonSave")
                                       End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("Disseminations", Sub(f) D.Click(f, "ButtonSave")),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("Disseminations", Sub(f) f.Close()))

        Assert.Equal("SENT", Status("table_receivedocu", logNo))
        ' The route row must carry the SENT status plus the receiver and messenger typed into
        ' ItemReceived.
        Assert.Equal("SENT|Eng Receiver|Runner", D.Scalar("SELECT CONCAT(Status, '|', NameOfReceiver, '|', NameOfMessenger) FROM table_documentdestinationlog WHERE LogNo = @p0", logNo))
        Assert.True(HistoryHas(logNo, "SENT"))
    End Sub

    <Fact>
    Public Sub CmsAdministrator_AllRoutesCompleted_TagsLetterCompleted()
        Dim logNo = D.Unique("EX")
        ' Both routes are already SENT, so the administrator can complete them all at once.
        SeedExternal(logNo, "Assessor", "SENT", "Engineering|SENT", "Legal|SENT")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonECCMS"),
              D.OnForm("CMSAdministrator", Sub(f)
                                               D.DoubleClickRow(f, "ListView1", 1, logNo)
                                               ' Receive All opens CompleteItem, and its names
                                               ' apply to every route of the letter.
                                               D.Click(f, "ButtonReceiveAll")
                                           End Sub),
              D.OnForm("CompleteItem", Sub(f)
                                           D.SetText(f, "TextBoxNameOfReceiver", "Admin Clerk")
                                           D.SetText(f, "TextBoxMessenger", "Runner")
                                           D.Click(f, "ButtonSave")
                                       End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CMSAdministrator", Sub(f) D.Click(f, "ButtonSave")),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CMSAdministrator", Sub(f) f.Close()))

        Assert.Equal("COMPLETED", Status("table_receivedocu", logNo))
        ' A count of 2 proves that both routes became COMPLETED with the receiver 'Admin Clerk'.
        Assert.Equal(2L, CLng(D.Scalar("SELECT COUNT(*) FROM table_documentdestinationlog WHERE LogNo = @p0 AND Status = 'COMPLETED' AND NameOfReceiver = 'Admin Clerk'", logNo)))
        Assert.True(HistoryHas(logNo, "COMPLETED"))
    End Sub

    <Fact>
    Public Sub ExternalArchiving_ShelfNoGiven_FilesLetterAsExternal()
        Dim logNo = D.Unique("EX")
        ' A completed letter with one completed route is what the external archive lists.
        SeedExternal(logNo, "Library", "COMPLETED", "Legal|COMPLETED")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonECArch"),
              D.OnForm("Archiving", Sub(f)
                                        D.DoubleClickRow(f, "ListView1", 1, logNo)
                                        D.SetText(f, "TextBoxShelfNo", "E-7")
                                        D.Click(f, "ButtonSave")
                                    End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("Archiving", Sub(f) f.Close()))

        Assert.Equal("FILED", Status("table_receivedocu", logNo))
        Assert.Equal("FILED", Status("table_documentdestinationlog", logNo))
        Assert.True(HistoryHas(logNo, "FILED"))
        ' For external letters DocType is the sending office, so "Library" appears here, whereas
        ' internal archiving stores the title.
        Assert.Equal("E-7|Library|EXTERNALLogNo", D.Scalar("SELECT CONCAT(ShelfNo, '|', DocType, '|', LogName) FROM table_archiving WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub LogInternalDocument_Saved_TakesNextInternalNumberWithPendingRoutes()
        ' Sequence row ID 2 drives internal log numbers, separately from the external row ID 1.
        Dim year = CInt(D.Scalar("SELECT Seq_Year FROM sys_sequence WHERE ID = 2"))
        Dim last = CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 2"))
        Dim title = D.Unique("Memo")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonLogD"),
              D.OnForm("LogDocument", Sub(f)
                                          D.SetText(f, "TextBoxTitle", title)
                                          D.SetText(f, "TextBoxSubject", "Office hours")
                                          D.SetText(f, "TextBoxNameOfReceiver", "Clerk Two")
                                          ' Checking Others enables a free-text destination, and
                                          ' Add puts "HR Office" on the route list before the
                                          ' save.
                                          D.Member(Of CheckBox)(f, "CheckBoxOthers").Checked = True
                                          D.SetText(f, "TextBoxOthers", "HR Office")
                                          D.Click(f, "ButtonAdd")
                                          D.Click(f, "ButtonSave")
                                      End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("LogDocument", Sub(f) D.Click(f, "ButtonCancel")))

        ' Internal numbers reverse the external order: the next sequence value, a dash, then the
        ' year. For example, SequenceNo 7 in 2025 gives "8-2025".
        Dim logNo = (last + 1) & "-" & year
        Assert.Equal(title, D.Scalar("SELECT DocuTitle FROM table_receivedinternaldocu WHERE LogNo = @p0", logNo))
        Assert.Equal("Logged", Status("table_receivedinternaldocu", logNo))
        ' Exactly one route must exist, the added HR Office, marked 'Pending' and tagged as
        ' internal.
        Assert.Equal("HR Office|Pending|INTERNALLogNo", D.Scalar("SELECT CONCAT(OfficeDestination, '|', Status, '|', LogName) FROM table_documentdestinationlog WHERE LogNo = @p0", logNo))
        Assert.Equal(last + 1, CInt(D.Scalar("SELECT SequenceNo FROM sys_sequence WHERE ID = 2")))
    End Sub

    <Fact>
    Public Sub InternalCmsAdministrator_RoutesCompleted_TagsDocumentCompleted()
        Dim logNo = D.Unique("IN")
        ' The document is SENT with one SENT route, ready to be completed by the administrator.
        SeedInternal(logNo, "Notice " & logNo, "SENT", "Budget Office|SENT")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ButtonICCMS"),
              D.OnForm("IC_CMSadministrator", Sub(f)
                                                  D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                  ' Double-clicking the route opens ICCompleteItem for
                                                  ' that office only.
                                                  D.DoubleClickRow(f, "ListViewSelectedOffice", 1, "Budget Office")
                                              End Sub),
              D.OnForm("ICCompleteItem", Sub(f)
                                             D.SetText(f, "TextBoxNameOfReceiver", "Budget Head")
                                             D.SetText(f, "TextBoxMessenger", "Runner")
                                             D.Click(f, "ButtonSave")
                                         End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("IC_CMSadministrator", Sub(f) D.Click(f, "ButtonSave")),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("IC_CMSadministrator", Sub(f) f.Close()))

        Assert.Equal("COMPLETED", Status("table_receivedinternaldocu", logNo))
        ' The route takes COMPLETED together with the receiver typed in, and the document follows
        ' it to COMPLETED.
        Assert.Equal("COMPLETED|Budget Head", D.Scalar("SELECT CONCAT(Status, '|', NameOfReceiver) FROM table_documentdestinationlog WHERE LogNo = @p0", logNo))
        Assert.True(HistoryHas(logNo, "COMPLETED"))
    End Sub

    <Fact>
    Public Sub ReprintExternalCapsule_Edited_UpdatesLetterAndPrintsIt()
        Dim logNo = D.Unique("EX")
        SeedExternal(logNo, "Old Office", "Logged")
        Dim slip As List(Of CMS.ClassPrintReceiveDocuLog) = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "RePrintExternalCapsuleToolStripMenuItem"),
              D.OnForm("RePrintExternalCapsule", Sub(f)
                                                     ' The search narrows the list to this log number
                                                     ' before its row is opened for editing.
                                                     D.SetText(f, "TextBoxLogNo", logNo)
                                                     D.Click(f, "ButtonSearch")
                                                     D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                     ' Only the sending office changes, and the save both
                                                     ' updates the letter and produces a reprinted slip.
                                                     D.SetText(f, "TextBoxFrom", "New Office")
                                                     D.Click(f, "ButtonSave")
                                                 End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("RePrintCapsuleRepViewer", Sub(f)
                                                      slip = D.Member(Of BindingSource)(f, "ClassPrintReceiveDocuLogBindingSource").Cast(Of CMS.ClassPrintReceiveDocuLog)().ToList()
                                                      f.Close()
                                                  End Sub),
              D.OnForm("RePrintExternalCapsule", Sub(f) f.Close()))

        Assert.Equal("New Office", D.Scalar("SELECT FromOffice FROM table_receivedocu WHERE LogNo = @p0", logNo))
        ' The reprinted slip must already show the edited office, not the seeded "Old Office".
        Assert.Equal(logNo & " New Office", slip.Single().LogNo & " " & slip.Single().OriginatingOffice)
    End Sub

    <Fact>
    Public Sub ArchiveList_SearchPrintAndEditShelf()
        Dim logNo = D.Unique("AR")
        ' The archive row is inserted directly, so the test needs no document history for it.
        D.Exec("INSERT INTO table_archiving (LogNo, LogName, ShelfNo, DocType, Subject, Encoder, DateStamp, TimeStamp, Remarks) VALUES (@p0, 'EXTERNALLogNo', 'A-1', 'Treasury', 'Receipts', 'Seeder', '05/05/2025', '10:00 AM', '')", logNo)
        Dim printed As List(Of String) = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "ArchiveToolStripMenuItem"),
              D.OnForm("ArchivingDetails", Sub(f)
                                               D.SetText(f, "TextBoxLogNo", logNo)
                                               D.Click(f, "ButtonSearch")
                                               ' The search must return exactly one row, the seeded
                                               ' log number.
                                               Assert.Equal({logNo}, D.Rows(f, "ListView1", 1))
                                               D.Click(f, "ButtonPrint")
                                           End Sub),
              D.OnForm("ArchivingReportViewer", Sub(f)
                                                    ' In the archive report DocHeader carries the
                                                    ' archive's DocType, so the single entry reads "<log
                                                    ' number> Treasury".
                                                    printed = D.Member(Of BindingSource)(f, "ClassReceivingReportDatasetBindingSource").Cast(Of CMS.ClassReceivingReportDataset)().Select(Function(r) r.LogNumber & " " & r.DocHeader).ToList()
                                                    f.Close()
                                                End Sub),
              D.OnForm("ArchivingDetails", Sub(f)
                                               ' The same ArchivingDetails form is handled again
                                               ' after the report closes, this time to edit the
                                               ' shelf and remarks.
                                               D.DoubleClickRow(f, "ListView1", 1, logNo)
                                               D.SetText(f, "TextBoxShelf", "B-2")
                                               D.SetText(f, "TextBoxInternalRemarks", "moved")
                                               D.Click(f, "ButtonSave")
                                           End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("ArchivingDetails", Sub(f) f.Close()))

        Assert.Equal({logNo & " Treasury"}, printed)
        ' Both edited fields must be saved together onto the same archive row.
        Assert.Equal("B-2|moved", D.Scalar("SELECT CONCAT(ShelfNo, '|', Remarks) FROM table_archiving WHERE LogNo = @p0", logNo))
    End Sub

    <Fact>
    Public Sub CreateUser_EncoderWithPermissions_ThenRenamed()
        Dim userName = D.Unique("enc")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "CREATEUSERToolStripMenuItem"),
              D.OnForm("CreateUser", Sub(f)
                                         D.SetText(f, "TextFirstN", "New Encoder")
                                         D.SetText(f, "Textusername", userName)
                                         ' The password and its confirmation are identical, so the
                                         ' add is not blocked by a mismatch.
                                         D.SetText(f, "Textpass", "pw1")
                                         D.SetText(f, "TextCpass", "pw1")
                                         D.Member(Of ComboBox)(f, "ComboBoxRole").SelectedItem = "Encoder"
                                         ' These two boxes are expected to be stored as the
                                         ' permissions EC_Step1 and IC_Step2.
                                         D.Member(Of CheckBox)(f, "CheckBoxEC1").Checked = True
                                         D.Member(Of CheckBox)(f, "CheckBoxIC2").Checked = True
                                         D.Click(f, "BtnAdd")
                                     End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CreateUser", Sub(f)
                                         D.SetText(f, "TextSearchLname", "New Encoder")
                                         D.Click(f, "btnOK")
                                         ' In the user list the row is found by the user name in
                                         ' column 2, not in column 1 as on the document forms.
                                         D.DoubleClickRow(f, "User_ListView", 2, userName)
                                         D.SetText(f, "TextFirstN", "Renamed Encoder")
                                         D.Click(f, "BtnUpdate")
                                     End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CreateUser", Sub(f) D.Click(f, "BtnCancel")))

        Dim id = D.Scalar("SELECT ID FROM table_login WHERE UserName = @p0", userName)
        ' Name, password and role are read back in one value, checking the rename together with
        ' the fields typed at creation.
        Assert.Equal("Renamed Encoder|pw1|Encoder", D.Scalar("SELECT CONCAT(Name, '|', Password, '|', Role) FROM table_login WHERE UserName = @p0", userName))
        ' GROUP_CONCAT is ordered, so the result does not depend on insert order. The permission
        ' rows must match both the user's ID and the user name.
        Assert.Equal("EC_Step1,IC_Step2", D.Scalar("SELECT GROUP_CONCAT(PermissionType ORDER BY PermissionType) FROM table_userpermission WHERE User_ID = @p0 AND User_Name = @p1", id, userName))
    End Sub

    <Fact>
    Public Sub AddOfficeDesignation_Saved()
        Dim office = D.Unique("Designation")
        D.Run(Sub() D.Click(D.ShowMainMenu(), "CreateOfficeAssignmentToolStripMenuItem"),
              D.OnForm("Create_Office_Assignment", Sub(f)
                                                       D.SetText(f, "TextboxOfficename", office)
                                                       D.Click(f, "btnSave")
                                                   End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("Create_Office_Assignment", Sub(f) f.Close()))

        ' A newly saved office designation is expected to start as 'Active'.
        Assert.Equal("Active", D.Scalar("SELECT Status FROM table_officeassignment WHERE OfficeName = @p0", office))
    End Sub

    <Fact>
    Public Sub AddDestinationOffice_Saved()
        Dim office = D.Unique("Destination")
        D.Run(Sub() D.Click(D.ShowMainMenu(), "OfficeDessiminationDestinationToolStripMenuItem"),
              D.OnForm("OfficeDestination", Sub(f)
                                                D.SetText(f, "TextboxOfficename", office)
                                                D.Click(f, "btnSave")
                                            End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("OfficeDestination", Sub(f) f.Close()))

        ' A newly saved destination office is also expected to start as 'Active'.
        Assert.Equal("Active", D.Scalar("SELECT Status FROM table_destinationoffice WHERE OfficeName = @p0", office))
    End Sub

    <Fact>
    Public Sub UpdateExternalCommunication_Cancel_CancelsLetterAndRoutes()
        Dim logNo = D.Unique("EX")
        ' The letter is awaiting signature with one route, so the cancellation must reach both
        ' tables.
        SeedExternal(logNo, "Planning", "ForSignature", "Engineering")

        D.Run(Sub() D.Click(D.ShowMainMenu(), "CancelCommunicationToolStripMenuItem"),
              D.OnForm("CancelCommunication", Sub(f)
                                                  D.SetText(f, "TextBoxLogNo", logNo)
                                                  D.Click(f, "ButtonSearch")
                                                  D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                  D.SetText(f, "TextBoxInternalRemarks", "duplicate letter")
                                                  D.Member(Of ComboBox)(f, "ComboBoxAdminControl").SelectedItem = "Cancel Communication"
                                                  ' The action chosen in ComboBoxAdminControl decides
                                                  ' what the save does. This one cancels the letter.
                                                  D.Click(f, "Button2")
                                              End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CancelCommunication", Sub(f) f.Close()))

        Assert.Equal("CANCELLED", Status("table_receivedocu", logNo))
        ' The single route row is cancelled together with the letter.
        Assert.Equal("CANCELLED", Status("table_documentdestinationlog", logNo))
        Assert.True(HistoryHas(logNo, "CANCELLED"))
    End Sub

    <Fact>
    Public Sub UpdateInternalCommunication_BackToDissemination_LogsItAgainAndSuggestsInternalSubjects()
        Dim logNo = D.Unique("IN")
        ' The document is SENT with one SENT route before being sent back to dissemination.
        SeedInternal(logNo, "Policy " & logNo, "SENT", "Budget Office|SENT")
        Dim suggestions As List(Of String) = Nothing

        D.Run(Sub() D.Click(D.ShowMainMenu(), "CancelInternalCommunicationToolStripMenuItem"),
              D.OnForm("CancelInternalComm", Sub(f)
                                                 ' The suggestions are read before any typing, so
                                                 ' they reflect what the form loaded when it opened.
                                                 suggestions = D.Member(Of TextBox)(f, "TextBoxSubject").AutoCompleteCustomSource.Cast(Of String)().ToList()
                                                 D.SetText(f, "TextBoxLogNo", logNo)
                                                 D.Click(f, "ButtonSearch")
                                                 D.DoubleClickRow(f, "ListView1", 1, logNo)
                                                 D.SetText(f, "TextBoxInternalRemarks", "resend")
                                                 ' This action re-logs the document. The stored
                                                 ' status is upper-case 'LOGGED', unlike the 'Logged'
                                                 ' used when seeding.
                                                 D.Member(Of ComboBox)(f, "ComboBoxAdminControl").SelectedItem = "Back to Step Dessimination"
                                                 D.Click(f, "Button2")
                                             End Sub),
              D.Answer(DialogResult.Yes),
              D.Answer(DialogResult.OK),
              D.OnForm("CancelInternalComm", Sub(f) f.Close()))

        Assert.Equal("LOGGED", Status("table_receivedinternaldocu", logNo))
        ' Going back to dissemination changes only the document, and its route stays SENT.
        Assert.Equal("SENT", Status("table_documentdestinationlog", logNo))
        Assert.True(HistoryHas(logNo, "LOGGED"))
        ' The subject suggestions come from the internal documents.
        Assert.NotEmpty(suggestions)
        ' In MariaDB, COUNT(*) > 0 yields 1 or 0. Comparing it to 1 checks that every suggested
        ' subject exists as the DocuSubject of at least one internal document.
        Assert.All(suggestions, Sub(subject) Assert.Equal(1L, CLng(D.Scalar("SELECT COUNT(*) > 0 FROM table_receivedinternaldocu WHERE DocuSubject = @p0", subject))))
    End Sub
End Class
