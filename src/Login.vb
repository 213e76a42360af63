Imports FireSharp
Imports FireSharp.Config
Imports FireSharp.Interfaces

Public Class Login
    ''' <summary>
    ''' Set at a successful login and read by Main and AdminMain: the user's name, Discord id and
    ''' commission factor, the webhook URL and the 5% factor.
    ''' </summary>
    Public Uname As String
    Public DiscordID As String
    Public Commission
    Public Percentage
    Public Webhk As String
    ReadOnly Config As New FirebaseConfig() With {
        .AuthSecret = "YOUR_FIREBASE_AUTH_SECRET",
        .BasePath = My.Settings.BasePath
        }
    ReadOnly Client As IFirebaseClient = New FirebaseClient(Config)

    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.Check Then
            Guna2TextBox1.Text = My.Settings.UserName
            Guna2TextBox2.Text = My.Settings.Password
            Guna2CheckBox1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' True when the database answers; False when it can't be reached.
    ''' </summary>
    Public Function Internetstatus() As Boolean
        Try
            Client.Get("Inc")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click
        If String.IsNullOrWhiteSpace(Guna2TextBox1.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox2.Text) Then
            Guna2MessageDialog1.Show("Quick check before you continue, Field can not be empty")
        ElseIf Internetstatus() = False Then
            Guna2MessageDialog1.Show("No internet")
        Else
            Dim typed As New UserData With {.username = Guna2TextBox1.Text, .password = Guna2TextBox2.Text}
            ' An admin's record is under Admins/, a seller's under Users/.
            Dim user = Client.Get("Admins/" & typed.username).ResultAs(Of UserData)
            Dim isAdmin = user IsNot Nothing
            If Not isAdmin Then user = Client.Get("Users/" & typed.username).ResultAs(Of UserData)
            If Not UserData.IsEqual(user, typed) Then
                UserData.ShowError()
                Return
            End If
            Uname = user.username
            DiscordID = user.discordid
            Commission = user.commission
            Dim discord = Client.Get("Discord").ResultAs(Of DiscWebvb)
            Webhk = discord.Webhook
            Percentage = discord.Commission_Percentage
            My.Settings.Check = Guna2CheckBox1.Checked
            My.Settings.UserName = If(Guna2CheckBox1.Checked, typed.username, "")
            My.Settings.Password = If(Guna2CheckBox1.Checked, typed.password, "")
            ShowScreen(If(isAdmin, CType(AdminMain, Form), Main))
        End If
    End Sub

    ''' <summary>
    ''' Shows the screen inside this window, over the login fields; the control box stays on top.
    ''' </summary>
    Private Sub ShowScreen(screen As Form)
        Guna2ShadowPanel1.Visible = False
        screen.TopLevel = False
        screen.Dock = DockStyle.Fill
        Controls.Add(screen)
        screen.Show()
        screen.SendToBack()
    End Sub
End Class
