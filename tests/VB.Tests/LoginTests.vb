' The start of the VB program: My.Application's main form Login checks the user against table_login
' (seeded admin/admin, src/Database/recordsdb.sql) and opens MainMenu.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoginTests

    <Fact>
    Public Sub GoodPasswordOpensMainMenuWithNameAndRole()
        Ui.Run(Sub()
                   Dim login = Ui.MainFormOfApplication()
                   login.Show()
                   Ui.Find(Of TextBox)(login, "txtusern").Text = "admin"
                   Ui.Find(Of TextBox)(login, "txtpass").Text = "admin"
                   Ui.Find(Of Button)(login, "btnLogin").PerformClick()
                   Ui.Pump()

                   Dim menu = Ui.DefaultForm("MainMenu")
                   Assert.True(menu.Visible)
                   Assert.False(login.Visible)
                   Assert.Equal("Administrator", Ui.Find(Of Label)(menu, "LblWelcome").Text)
                   Assert.Equal("Administrator", Ui.Find(Of Label)(menu, "LblRole").Text)
                   Assert.Equal("admin", Ui.Find(Of Label)(menu, "LabelUserN").Text)

                   ' Closing MainMenu (logging out) brings Login back with its fields cleared.
                   menu.Close()
                   Ui.Pump()
                   Assert.True(login.Visible)
                   Assert.Equal("", Ui.Find(Of TextBox)(login, "txtusern").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndLoginStays()
        Ui.Run(Sub()
                   Dim login = Ui.MainFormOfApplication()
                   login.Show()
                   Ui.Find(Of TextBox)(login, "txtusern").Text = "admin"
                   Ui.Find(Of TextBox)(login, "txtpass").Text = "wrong"
                   Dim messages = Ui.AnswerMessageBoxes(Sub() Ui.Find(Of Button)(login, "btnLogin").PerformClick())

                   Assert.Equal({"Invalid Username or Password"}, messages)
                   Assert.True(login.Visible)
                   Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is CMS.MainMenu))
               End Sub)
    End Sub
End Class
