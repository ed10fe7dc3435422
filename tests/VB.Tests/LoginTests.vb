Imports D = JobsDriver

' The start of the VB program: My.Application's main form Login checks the user against table_login
' (seeded admin/admin, src/Database/recordsdb.sql) and opens MainMenu.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The shared collection name, together with the assembly attribute that turns off parallel runs,
''' keeps these UI tests from running at the same time as RulesTests, which uses the same
''' collection.
''' </summary>
<Collection("VB program UI")>
Public Class LoginTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it afterwards, so this runs after
    ''' every test and keeps forms a test left open from leaking into the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        D.CloseAll()
    End Sub

    <Fact>
    Public Sub GoodPasswordOpensMainMenuWithNameAndRole()
        D.Run(Sub()
                  Dim login = D.MainFormOfApplication()
                  login.Show()
                  D.SetText(login, "txtusern", "admin")
                  D.SetText(login, "txtpass", "admin")
                  D.Click(login, "btnLogin")

                  Dim menu = D.DefaultForm("MainMenu")
                  Assert.True(menu.Visible)
                  Assert.False(login.Visible)
                  Assert.Equal("Administrator", D.GetText(menu, "LblWelcome"))
                  Assert.Equal("Administrator", D.GetText(menu, "LblRole"))
                  Assert.Equal("admin", D.GetText(menu, "LabelUserN"))

                  ' Closing MainMenu (logging out) brings Login back with its fields cleared.
                  menu.Close()
                  ' Only the user name box is checked for clearing.
                  Assert.True(login.Visible)
                  Assert.Equal("", D.GetText(login, "txtusern"))
              End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndLoginStays()
        D.Run(Sub()
                  Dim login = D.MainFormOfApplication()
                  login.Show()
                  D.SetText(login, "txtusern", "admin")
                  D.SetText(login, "txtpass", "wrong")
                  D.Click(login, "btnLogin")

                  Assert.True(login.Visible)
                  ' Searches every open form by type, so a MainMenu opened by any route fails the
                  ' test.
                  Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is CMS.MainMenu))
              End Sub,
              D.Answer(DialogResult.OK))

        ' Checked after Run returns. The array comparison requires exactly one message, with this
        ' text.
        Assert.Equal({"Invalid Username or Password"}, D.Messages)
    End Sub
End Class
