Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject
Imports Settings = Premium_Deluxe_Motorsport_2._0.My.MySettings

Public Class OfflineTests
    ''' <summary>The sales screen is opened while the database answers; then it goes away.</summary>
    <Fact>
    Public Sub WithTheDatabaseDownEachCheckSaysNoInternet()
        OpenLogin()
        LogIn("jsmith", "sales123")
        ' Kept so the Finally block can put the reachable database back for later tests.
        Dim reachable = Settings.Default.BasePath
        Run(Sub()
                Dim main = App.Forms.Main
                main.Guna2ComboBox1.SelectedItem = "BMW"
                main.Guna2ComboBox2.SelectedItem = "M3"
                main.Guna2TextBox1.Text = "C-1" : main.Guna2TextBox2.Text = "A" : main.Guna2TextBox5.Text = "P" : main.Guna2TextBox7.Text = "1"
                main.Guna2RadioButton1.Checked = True
                ' Main is detached from the login window and made top-level so that it stays open
                ' after that window is dropped.
                main.Parent = Nothing
                main.TopLevel = True
                Settings.Default("BasePath") = "http://127.0.0.1:9/"
                ' Setting the default instance to Nothing disposes it, and the next access builds
                ' a new Login. Its Config reads BasePath at construction, so the changed path is
                ' used and Internetstatus's Get fails.
                App.Forms.Login = Nothing
                Assert.False(App.Forms.Login.Internetstatus())
                main.Guna2ComboBox2.SelectedItem = "X5"
                main.Guna2GradientButton1.PerformClick()
                App.Forms.Login.Show()
            End Sub)
        Try
            LogIn("jsmith", "sales123")
            ' The login at 652 gives one message, and the test expects the model change and the
            ' save press to give one each.
            Assert.Equal({"No internet", "No internet", "No internet"}, TakeShown())
        Finally
            Settings.Default("BasePath") = reachable
        End Try
    End Sub
End Class
