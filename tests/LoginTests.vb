Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

Public Class LoginTests
    <Fact>
    Public Sub StaffLogInToTheSalesScreenWithTheirDetails()
        OpenLogin()
        LogIn("jsmith", "sales123")
        Run(Sub()
                Dim login = App.Forms.Login
                Assert.True(App.Forms.Main.Visible)
                Assert.Same(login, App.Forms.Main.Parent)
                Assert.Equal("jsmith", login.Uname)
                Assert.Equal("112233445566778899", login.did)
                Assert.Equal("http://127.0.0.1:8099/webhook", login.Webhk)
            End Sub)
        Assert.Equal(New String() {}, TakeShown())
    End Sub

    <Fact>
    Public Sub WrongPasswordAndUnknownNameAreRefused()
        OpenLogin()
        LogIn("jsmith", "nope")
        LogIn("nobody", "sales123")
        Assert.Equal({"Wrong Password", "Error Finding Workspace"}, TakeShown())
    End Sub
End Class
