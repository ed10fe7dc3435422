Imports System.Reflection
Imports System.Threading

' Drives the VB program's forms in tests: each test body runs on a fresh STA thread, where My.Forms
' (kept per thread by the program) gives new default instances, as at a new start of the program.
Public Module Ui

    Public ReadOnly App As Assembly = GetType(CMS.MainMenu).Assembly

    ' Runs body on a new STA thread; closes the forms it left open; rethrows what it threw.
    Public Sub Run(body As Action, Optional timeoutSeconds As Integer = 120)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    ' Every form the program made on this thread is disposed here, none left to a finalizer.
                                    Dim forms = App.GetType("My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
                                    Dim made = forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic) _
                                        .Where(Function(x) GetType(Form).IsAssignableFrom(x.FieldType)).Select(Function(x) DirectCast(x.GetValue(forms), Form)) _
                                        .Concat(Application.OpenForms.Cast(Of Form)).Where(Function(x) x IsNot Nothing).Distinct().ToList()
                                    For Each f In made
                                        If Not f.IsDisposed Then f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(timeoutSeconds)) Then
            Throw New TimeoutException("The UI test did not finish (a modal dialog left open?)")
        End If
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message, failure)
        End If
    End Sub

    ' The program's My.Forms default instance of the named form (on the calling thread).
    Public Function DefaultForm(name As String) As Form
        Dim myProject = App.GetType("My.MyProject")
        Dim forms = myProject.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return DirectCast(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    ' The form My.Application makes its main form at start.
    Public Function MainFormOfApplication() As Form
        Dim myProject = App.GetType("My.MyProject")
        Dim application = myProject.GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        application.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(application, Nothing)
        Return DirectCast(application.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(application), Form)
    End Function

    ' A control of the form by its designer name.
    Public Function Find(Of T As Control)(owner As Control, name As String) As T
        Dim found = owner.Controls.Find(name, True)
        If found.Length = 0 Then Throw New ArgumentException("No control named " & name & " on " & owner.Name)
        Return DirectCast(found(0), T)
    End Function

    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ' Answers every message box shown while action runs by clicking the button whose text is answer
    ' (e.g. "OK", "Yes", "No"), and returns the messages in order.
    Public Function AnswerMessageBoxes(action As Action, Optional answer As String = "OK") As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().FullName.Contains("MessageBox") AndAlso f.Visible Then
                                           messages.Add(MessageText(f))
                                           Dim button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
                                           If button Is Nothing Then Throw New InvalidOperationException("No button " & answer & " in message box: " & MessageText(f))
                                           button.PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Pump()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return messages
    End Function

    Private Function MessageText(box As Form) As String
        Dim field = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(field Is Nothing, box.Text, CStr(field.GetValue(box)))
    End Function
End Module
