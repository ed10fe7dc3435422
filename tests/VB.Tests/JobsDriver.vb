Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

''' <summary>
''' Drives the program's forms on one UI thread, the way a user would reach them from MainMenu.
''' The program opens its forms through My.Forms (one default instance per thread) and blocks in
''' ShowDialog and MessageBox.Show, so each test runs its body on that thread and the steps act on
''' the dialogs from a timer while the body waits in them.
''' </summary>
Public NotInheritable Class JobsDriver
    Public Shared ReadOnly App As Assembly = GetType(CMS.MainMenu).Assembly
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared uiThread As Thread
    Private Shared marshal As Control
    Private Shared ReadOnly started As New ManualResetEvent(False)
    Private Shared ReadOnly gate As New Object

    ''' <summary>Texts of the message boxes answered by the last Run, in order.</summary>
    Public Shared ReadOnly Property Messages As New List(Of String)

    Public Class [Step]
        Public Condition As Func(Of Boolean)
        Public Action As Action
        Public Description As String
    End Class

    Private Shared Sub EnsureStarted()
        If uiThread IsNot Nothing Then Return
        uiThread = New Thread(Sub()
                                  marshal = New Control()
                                  marshal.CreateControl()
                                  Dim h = marshal.Handle
                                  started.Set()
                                  Application.Run()
                              End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        started.WaitOne()
    End Sub

    ''' <summary>
    ''' Runs body on the UI thread; the steps run in order, each once its condition holds, while the
    ''' body waits in the program's dialogs. Fails if a step is left after the time limit.
    ''' </summary>
    Public Shared Sub Run(body As Action, ParamArray steps() As [Step])
        SyncLock gate
            EnsureStarted()
            Dim failure As Exception = Nothing
            Dim left As New Queue(Of [Step])(steps)
            marshal.Invoke(New MethodInvoker(
                Sub()
                    Messages.Clear()
                    Dim deadline = DateTime.Now.AddSeconds(60)
                    Dim busy = False
                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                    AddHandler timer.Tick,
                        Sub()
                            If busy Then Return
                            busy = True
                            Try
                                If failure Is Nothing AndAlso DateTime.Now > deadline Then
                                    If Environment.GetEnvironmentVariable("JOBS_DEBUG") IsNot Nothing Then Console.Error.WriteLine("timeout / forms: " & String.Join(", ", VisibleForms().Select(Function(x) x.GetType().Name & If(x.Modal, "*", ""))) & " / msgs: " & String.Join(" | ", Messages))
                                    failure = New TimeoutException("step not reached: " & If(left.Count > 0, left.Peek().Description, "(body)"))
                                    left.Clear()
                                    CloseDialogs()
                                ElseIf left.Count > 0 AndAlso left.Peek().Condition() Then
                                    Dim s = left.Dequeue()
                                    If Environment.GetEnvironmentVariable("JOBS_DEBUG") IsNot Nothing Then Console.Error.WriteLine("step: " & s.Description & " / forms: " & String.Join(", ", VisibleForms().Select(Function(x) x.GetType().Name)))
                                    ' Posted, so the timer stays free while the action waits in a dialog.
                                    marshal.BeginInvoke(New MethodInvoker(
                                        Sub()
                                            Try
                                                s.Action()
                                            Catch ex As Exception
                                                If failure Is Nothing Then failure = New Exception("step '" & s.Description & "' failed", ex)
                                                left.Clear()
                                                CloseDialogs()
                                            End Try
                                        End Sub))
                                End If
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                                left.Clear()
                                CloseDialogs()
                            Finally
                                busy = False
                            End Try
                        End Sub
                    timer.Start()
                    Try
                        body()
                        While left.Count > 0 AndAlso failure Is Nothing
                            Application.DoEvents()
                            Thread.Sleep(10)
                        End While
                        ' Lets the last posted action finish.
                        For i = 1 To 5
                            Application.DoEvents()
                            Thread.Sleep(10)
                        Next
                    Catch ex As Exception
                        If failure Is Nothing Then failure = ex
                    Finally
                        timer.Stop()
                        timer.Dispose()
                    End Try
                End Sub))
            If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Disposes the forms the program made on the UI thread (My.Forms' default instances, shown or
    ''' not), dialogs before MainMenu and Login, so each test starts from Login again and no form is
    ''' left to a finalizer.
    ''' </summary>
    Public Shared Sub CloseAll()
        If uiThread Is Nothing Then Return
        SyncLock gate
            marshal.Invoke(New MethodInvoker(
                Sub()
                    Dim myProject = App.GetType("My.MyProject")
                    Dim forms = myProject.GetProperty("Forms", Flags).GetValue(Nothing)
                    Dim made = forms.GetType().GetFields(Flags).Where(Function(x) GetType(Form).IsAssignableFrom(x.FieldType)) _
                        .Select(Function(x) DirectCast(x.GetValue(forms), Form)).Where(Function(x) x IsNot Nothing) _
                        .Concat(Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.InvokeRequired)).Distinct() _
                        .OrderBy(Function(x) TypeOf x Is CMS.MainMenu OrElse TypeOf x Is CMS.Login).ToList()
                    For Each f In made
                        If Not f.IsDisposed Then f.Dispose()
                    Next
                End Sub))
        End SyncLock
    End Sub

    ''' <summary>Forms the program shows, newest last; a message box is one of them.</summary>
    Private Shared Function VisibleForms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not f.IsDisposed).ToList()
    End Function

    Private Shared Function IsMessageBox(f As Form) As Boolean
        Return f.GetType().FullName.StartsWith("System.Windows.Forms.MessageBox")
    End Function

    Private Shared Function TopForm() As Form
        Dim forms = VisibleForms()
        If forms.Count = 0 Then Return Nothing
        Return forms(forms.Count - 1)
    End Function

    Private Shared Sub CloseDialogs()
        For Each f In VisibleForms()
            If f.Modal Then f.DialogResult = DialogResult.Cancel
        Next
    End Sub

    ''' <summary>Acts on the named form (the program's default instance) once it is the top form.</summary>
    Public Shared Function OnForm(name As String, act As Action(Of Form)) As [Step]
        Return New [Step] With {
            .Description = "form " & name,
            .Condition = Function()
                             Dim top = TopForm()
                             Return top IsNot Nothing AndAlso top.GetType().Name = name
                         End Function,
            .Action = Sub() act(TopForm())}
    End Function

    ''' <summary>Answers the next message box, keeping its text in Messages.</summary>
    Public Shared Function Answer(result As DialogResult) As [Step]
        Return New [Step] With {
            .Description = "message box answered " & result.ToString(),
            .Condition = Function()
                             Dim top = TopForm()
                             Return top IsNot Nothing AndAlso IsMessageBox(top)
                         End Function,
            .Action = Sub()
                          Dim box = TopForm()
                          Dim text = box.GetType().GetField("msgbox_text", Flags)
                          Messages.Add(If(text IsNot Nothing, CStr(text.GetValue(box)), box.Text))
                          box.DialogResult = result
                      End Sub}
    End Function

    ''' <summary>The default instance My.Forms gives the program's code on this thread.</summary>
    Public Shared Function DefaultForm(name As String) As Form
        Dim myProject = App.GetType("My.MyProject")
        Dim forms = myProject.GetProperty("Forms", Flags).GetValue(Nothing)
        Return DirectCast(forms.GetType().GetProperty(name, Flags).GetValue(forms), Form)
    End Function

    ''' <summary>The form My.Application makes its main form at start (Login).</summary>
    Public Shared Function MainFormOfApplication() As Form
        Dim application = App.GetType("My.MyProject").GetProperty("Application", Flags).GetValue(Nothing)
        application.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(application, Nothing)
        Return Member(Of Form)(application, "MainForm")
    End Function

    ''' <summary>A designer member of a form (control, menu item, timer) by its name.</summary>
    Public Shared Function Member(Of T)(owner As Object, name As String) As T
        Dim p = owner.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return DirectCast(p.GetValue(owner), T)
        Return DirectCast(owner.GetType().GetField(name, Flags).GetValue(owner), T)
    End Function

    Public Shared Sub SetText(owner As Object, name As String, value As String)
        Member(Of Control)(owner, name).Text = value
    End Sub

    Public Shared Function GetText(owner As Object, name As String) As String
        Return Member(Of Control)(owner, name).Text
    End Function

    Public Shared Sub Click(owner As Object, name As String)
        Dim target = Member(Of Object)(owner, name)
        If TypeOf target Is ToolStripItem Then
            DirectCast(target, ToolStripItem).PerformClick()
        Else
            DirectCast(target, Button).PerformClick()
        End If
    End Sub

    ''' <summary>Selects the row whose column holds text, then double-clicks the list.</summary>
    Public Shared Sub DoubleClickRow(owner As Object, listName As String, column As Integer, text As String)
        Dim list = Member(Of ListView)(owner, listName)
        Dim row = list.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(column).Text = text)
        If row Is Nothing Then Throw New Exception(listName & " has no row " & text)
        For Each other As ListViewItem In list.Items
            other.Selected = False
        Next
        row.Selected = True
        GetType(Control).GetMethod("OnDoubleClick", Flags).Invoke(list, New Object() {EventArgs.Empty})
    End Sub

    Public Shared Function Rows(owner As Object, listName As String, column As Integer) As List(Of String)
        Return Member(Of ListView)(owner, listName).Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(column).Text).ToList()
    End Function

    ''' <summary>
    ''' MainMenu as the program opens it: logged in through Login with the given user. A MainMenu
    ''' left open by another user is logged out first (closing it shows Login again).
    ''' </summary>
    Public Shared Function ShowMainMenu(Optional userName As String = "admin", Optional password As String = "admin") As Form
        Dim menu = DefaultForm("MainMenu")
        If menu.Visible AndAlso GetText(menu, "LabelUserN") = userName Then Return menu
        If menu.Visible Then menu.Close()
        Dim login = DefaultForm("Login")
        login.Show()
        SetText(login, "txtusern", userName)
        SetText(login, "txtpass", password)
        Click(login, "btnLogin")
        menu = DefaultForm("MainMenu")
        If Not menu.Visible Then Throw New Exception("login as " & userName & " did not open MainMenu")
        Return menu
    End Function

    ' Database reads and seed rows, on a connection of the tests' own with the program's settings.
    Public Shared Function ConnectionString() As String
        Dim module1 = App.GetType("CMS.ConnString")
        Return CStr(module1.GetField("Conn", Flags).GetValue(Nothing))
    End Function

    Public Shared Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using c As New MySqlConnection(ConnectionString())
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Shared Sub Exec(sql As String, ParamArray args() As Object)
        Using c As New MySqlConnection(ConnectionString())
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function Unique(prefix As String) As String
        Return prefix & "-" & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function
End Class
