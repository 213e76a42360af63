Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

Public Class LoginTests
    <Fact>
    Public Sub TheAppStartsOnTheLoginWindow()
        ' Starts the built program under mono. The test passes only if the process is still
        ' running after five seconds, and the Finally block kills it so no window outlives the
        ' test.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PremiumDeluxeMotorsport20.exe")
        Using app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Assert.False(app.WaitForExit(5000), "the app ended at its start")
            Finally
                If Not app.HasExited Then app.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RememberMeFillsTheNextLoginAndUntickedForgets()
        OpenLogin()
        ' Login copies the tick into My.Settings.Check at a successful login and stores the name
        ' and password only when it is ticked. Login_Load reads them back, so the next login
        ' window shows them.
        Run(Sub() App.Forms.Login.Guna2CheckBox1.Checked = True)
        LogIn("jsmith", "sales123")
        OpenLogin()
        Run(Sub()
                Assert.Equal("jsmith", App.Forms.Login.Guna2TextBox1.Text)
                Assert.Equal("sales123", App.Forms.Login.Guna2TextBox2.Text)
                Assert.True(App.Forms.Login.Guna2CheckBox1.Checked)
                ' Unticking before the second login stores Check as False and the name and
                ' password as empty strings, so the third window opens with blank fields.
                App.Forms.Login.Guna2CheckBox1.Checked = False
            End Sub)
        LogIn("jsmith", "sales123")
        OpenLogin()
        Run(Sub()
                Assert.Equal("", App.Forms.Login.Guna2TextBox1.Text)
                Assert.False(App.Forms.Login.Guna2CheckBox1.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffLandOnTheSalesScreenWithTheirDetails()
        OpenLogin()
        LogIn("jsmith", "sales123")
        Run(Sub()
                Dim loginForm = App.Forms.Login
                Assert.True(App.Forms.Main.Visible)
                ' ShowScreen adds the chosen screen to the login window's Controls as a
                ' non-top-level form, so the login window becomes its parent.
                Assert.Same(loginForm, App.Forms.Main.Parent)
                Assert.Equal("jsmith", loginForm.Uname)
                Assert.Equal("112233445566778899", loginForm.DiscordID)
                ' Commission is an untyped field and holds whatever the user record gave, so here
                ' it is compared as text. Percentage comes from the Discord record and is compared
                ' as a number.
                Assert.Equal("0.1", loginForm.Commission)
                Assert.Equal(0.05, loginForm.Percentage)
                Assert.Equal("http://127.0.0.1:8099/webhook", loginForm.Webhk)
            End Sub)
        ' A good login shows no dialog.
        Assert.Empty(TakeShown())
    End Sub

    <Fact>
    Public Sub AdminsLandOnTheRecordsScreen()
        OpenLogin()
        LogIn("manager", "admin123")
        Run(Sub()
                Assert.True(App.Forms.AdminMain.Visible)
                Assert.Same(App.Forms.Login, App.Forms.AdminMain.Parent)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordUnknownNameAndEmptyFieldAreRefused()
        OpenLogin()
        LogIn("jsmith", "nope")
        LogIn("nobody", "sales123")
        LogIn("jsmith", "")
        ' The first two messages come through UserData.ShowError once IsEqual fails. The
        ' empty-field check runs before any database read, so the third refusal never reaches the
        ' database.
        Assert.Equal({"Wrong Password", "Error Finding Workspace", "Quick check before you continue, Field can not be empty"}, TakeShown())
        Run(Sub() Assert.False(App.Forms.Login.Controls.Contains(App.Forms.Main)))
    End Sub

    <Fact>
    Public Sub ControlBoxClosesTheApp()
        OpenLogin()
        Run(Sub()
                Dim loginForm = App.Forms.Login
                ' The control box's click closes its form, and closing a shown, non-modal form
                ' disposes it.
                loginForm.Guna2ControlBox1.PerformClick()
                Assert.True(loginForm.IsDisposed)
            End Sub)
    End Sub
End Class
