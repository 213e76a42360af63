' Records a vehicle sale on a form backed by a Firebase database. On load it lists the
' manufacturer keys under Vehicles/; picking one fills the model list, and picking a model fills
' the price, finance and two derived amounts. The save button checks the fields, copies them into
' the class fields and starts a BackgroundWorker, which fetches UK time, draws the next
' transaction number from the database counter and writes the record. The same click also posts a
' summary to a webhook, and RunWorkerCompleted re-enables the controls that the click disabled.
Imports System.ComponentModel
Imports FireSharp
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Imports Newtonsoft.Json
Imports Yort.Ntp
Imports Guna.UI2.WinForms

Public Class Main
    ''' <summary>
    ''' Replaced on each save by the number the database returns, and reset to 0 by the clear
    ''' button.
    ''' </summary>
    Dim Transaction_Number As Integer = 0 'The number will be counting up
    Dim Customer_Name As String
    Dim Customer_ID As String
    Dim Phone_No As String
    Dim Commission As String
    Dim Price As String
    Dim Name_of_Vehicle As String
    Dim Vehicle_Number_Plate As String
    Dim Payment_Method As String
    ''' <summary>
    ''' Set once when the form is created; if the time request in Get_Time fails, a save is stamped
    ''' with this earlier local value.
    ''' </summary>
    Dim Current_Time_UK As Date = DateTime.Now
    ''' <summary>
    ''' Read once from Login when the form is created, so every sale from this form carries the same
    ''' user name.
    ''' </summary>
    ReadOnly Sold_By = Login.Uname
    ReadOnly Config As New FirebaseConfig() With {
        .AuthSecret = "YOUR_FIREBASE_AUTH_SECRET",
        .BasePath = My.Settings.BasePath
        }
    ''' <summary>
    ''' Created in Main_Load; every other handler uses it, so they depend on that load having
    ''' succeeded.
    ''' </summary>
    Dim Client As IFirebaseClient

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Client = New FirebaseClient(Config)
            Dim Response As FirebaseResponse = Client.Get("Vehicles/")
            ' Each child of Vehicles/ is one manufacturer, listed by its node key, which the model
            ' lookup then uses as the path key.
            Dim records As Dictionary(Of String, Category) = JsonConvert.DeserializeObject(Of Dictionary(Of String, Category))(Response.Body.ToString())
            ' If creating the client or this read throws, the error text is shown and the
            ' manufacturer list stays empty.
            FetchData(records)
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Appends without clearing, so it fits the single call from Main_Load.
    ''' </summary>
    Sub FetchData(records As Dictionary(Of String, Category))
        For Each item In records
            Guna2ComboBox1.Items.Add(item.Key)
        Next
    End Sub
    Sub UpdateRT(records As Dictionary(Of String, Category))
        For Each item In records
            Guna2ComboBox2.Items.Add(item.Value.Name)
        Next
    End Sub

    Private Sub Guna2ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Guna2ComboBox1.SelectedIndexChanged
        'This will pick the item from firebase bases on the selected index change 1 to control the price
        If Login.Internetstatus() = True Then
            ' Cleared first so models of the previously chosen manufacturer do not pile up; when
            ' offline nothing changes and no message is shown.
            Guna2ComboBox2.Items.Clear()
            Dim Response As FirebaseResponse =
                Client.Get("Vehicles/" & Guna2ComboBox1.Text)
            Dim records As Dictionary(Of String, Category) =
                JsonConvert.DeserializeObject(Of Dictionary(Of String, Category))(Response.Body.ToString())
            UpdateRT(records)
        End If
    End Sub

    Private Sub Guna2ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Guna2ComboBox2.SelectedIndexChanged
        If Login.Internetstatus() = True Then
            'This will pick the second selectioninto the valu db and then extract the price and commission to calculate and the finance
            Dim Response As FirebaseResponse =
                Client.Get("Vehicles/" & Guna2ComboBox1.Text & "/" & Guna2ComboBox2.Text)
            Dim obj As Category = Response.ResultAs(Of Category)
            ' Example: with a price of 20000 and Login.Commission of 0.05, Guna2TextBox6 shows
            ' 1000; Guna2TextBox3 is the same price scaled by Login.Percentage.
            Guna2TextBox4.Text = obj.Price
            Guna2TextBox8.Text = obj.Finance
            Guna2TextBox3.Text = obj.Price * Login.Percentage
            Guna2TextBox6.Text = obj.Price * Login.Commission
        Else
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show("No internet")
        End If
    End Sub

    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click 'This is the print and save data button
        ' Every listed box must hold non-blank text; Guna2TextBox6 is filled by the model lookup
        ' and is not among them.
        If String.IsNullOrWhiteSpace(Guna2TextBox1.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox2.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox3.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox4.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox5.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox7.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2TextBox8.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2ComboBox1.Text) =
            False AndAlso String.IsNullOrWhiteSpace(Guna2ComboBox2.Text) =
            False Then
            If Login.Internetstatus() = True Then 'Data can only be pushed if there is internet available
                Guna2MessageDialog1.Buttons = MessageDialogButtons.YesNo
                If Guna2RadioButton1.Checked = True Or Guna2RadioButton2.Checked = True Then
                    Guna2MessageDialog1.Buttons = MessageDialogButtons.YesNo
                    Dim result As MsgBoxResult =
                            Guna2MessageDialog1.Show("Do you want to print?", "Print?")
                    ' Answering No leaves everything as it was and nothing is saved or sent.
                    If result = MsgBoxResult.Yes Then
                        'This is what happens when yes is selected
                        If Guna2RadioButton1.Checked = True Then
                            Price = Guna2TextBox4.Text
                            Payment_Method = "Cash"
                        Else
                            Price = Guna2TextBox8.Text
                            Payment_Method = "Finance"
                        End If

                        ' DoWork reads these fields rather than the controls, so they must be
                        ' filled before the worker starts.
                        Customer_Name = Guna2TextBox2.Text
                        Customer_ID = Guna2TextBox1.Text
                        Phone_No = Guna2TextBox7.Text
                        ' Model then manufacturer with a trailing space, e.g. "ModelA MakerB ".
                        Name_of_Vehicle = Guna2ComboBox2.Text & " " & Guna2ComboBox1.Text & " "
                        Vehicle_Number_Plate = Guna2TextBox5.Text
                        Commission = Guna2TextBox6.Text
                        ' Both stay disabled until RunWorkerCompleted re-enables them, so the app
                        ' cannot be closed, nor the fields above overwritten by another save, mid-save.
                        Login.Guna2ControlBox1.Enabled = False
                        Guna2GradientButton1.Enabled = False

                        ' When a save is still running, this only asks it to cancel and starts no
                        ' new save.
                        If BackgroundWorker1.IsBusy = True Then
                            BackgroundWorker1.CancelAsync()
                        Else 'this starts the backgriund worker to push ata
                            BackgroundWorker1.RunWorkerAsync()
                            Guna2WinProgressIndicator1.Visible = True
                            Guna2WinProgressIndicator1.Start()

                        End If 'This is the discord webhook section
                        ' Sent on the UI thread straight after the worker starts, without waiting
                        ' for the database write, and built from the controls; the price line
                        ' reads, e.g., "Price >>  Cash: 20000".
                        Dim dWebhk As New dWebHook
                        dWebhk.WebHook = Login.Webhk
                        dWebhk.SendMessage(
                            "Customer_Name >>  " & Guna2TextBox2.Text & vbNewLine & "Customer_ID >>  " &
                            Guna2TextBox1.Text & vbNewLine & "Phone_N0 >>  " & Guna2TextBox7.Text & vbNewLine &
                            "Name_of_Vehicle >>  " & Guna2ComboBox2.Text & " " & Guna2ComboBox1.Text & vbNewLine & " " &
                            "Price >>  " & Payment_Method & ": " & Price & vbNewLine &
                            "Commission >>  " & Guna2TextBox6.Text & vbNewLine &
                            "Number Plate >> " & Guna2TextBox5.Text & vbNewLine &
                            "Discord_ID >>  " & Login.DiscordID)
                    End If
                Else
                    Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
                    Guna2MessageDialog1.Show("Please select the way the car is being bought")
                End If
            Else
                Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
                Guna2MessageDialog1.Show("No internet")
            End If
        Else
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show("Quick check before you continue, Field can not be empty")
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Waits for the time, so the timestamp below is the time of this save.
            Get_Time().Wait()
            Dim incrementer = New Transaction With {
                .Transaction_ID = New Dictionary(Of String, Object) From {{".sv", New Dictionary(Of String, Integer) From {{"increment", 1}}}}
                }
            ' Counter step, done by the database in one request so that two saves at once get
            ' different numbers: if Inc holds 41, Inc is set to 42 and answered back, this sale
            ' becomes 42, and the record goes to Transactionn/42.
            Dim Response As FirebaseResponse = Client.Set("Inc", incrementer)
            incrementer = Response.ResultAs(Of Transaction)
            Transaction_Number = CInt(incrementer.Transaction_ID)
            Dim data As New InsData With {
                .Customer_Name = Customer_Name,
                .Customer_ID = Customer_ID,
                .Phone_No = Phone_No,
                .Vehicle_Name = Name_of_Vehicle,
                .Vehicle_Plate_Number = Vehicle_Number_Plate,
                .Price = Price,
                .Commission = Commission,
                .Payment_Method = Payment_Method,
                .Sold_By = Sold_By,
                .TimeStamp = Current_Time_UK.ToString(),
                .TID = Transaction_Number.ToString()
                        }

            ' Set writes the whole record at this key, replacing anything already stored there.
            Client.Set("Transactionn/" & Transaction_Number.ToString(), data)

            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            ' Invoke runs the dialog on the UI thread, since DoWork runs on a background thread.
            Invoke(Sub() Guna2MessageDialog1.Show("Success"))
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Invoke(Sub() Guna2MessageDialog1.Show(ex.ToString()))
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the UI thread; DoWork catches its own errors, so the
    ''' controls are re-enabled after a failed save too.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) _
        Handles BackgroundWorker1.RunWorkerCompleted
        Guna2WinProgressIndicator1.Stop()
        Guna2WinProgressIndicator1.Visible = False
        Login.Guna2ControlBox1.Enabled = True
        Guna2GradientButton1.Enabled = True
    End Sub

    Private Async Function Get_Time() As Task
        Try
            ' The server name comes from application settings.
            Dim client = New NtpClient(My.Settings.NtpServer)
            Dim result As RequestTimeResult = Await client.RequestTimeAsync()
            ' NTP gives UTC, which is converted to UK time here.
            Current_Time_UK =
                TimeZoneInfo.ConvertTimeFromUtc(result.NtpTime,
                                                TimeZoneInfo.FindSystemTimeZoneById("GMT Standard Time"))

            ' Formatting then parsing back drops fractions of a second, e.g. 14:05:09.734 becomes
            ' 14:05:09.
            Dim Time_Format As String = "yyyy-MM-dd HH:mm:ss"
            Current_Time_UK = CDate(Format(Current_Time_UK, Time_Format))
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Invoke(Sub() Guna2MessageDialog1.Show(ex.ToString()))
        End Try
    End Function

    Private Sub Guna2GradientButton2_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton2.Click
        'CLEAR BUTTON
        Transaction_Number = 0
        Guna2TextBox1.Text = ""
        Guna2TextBox2.Text = ""
        Guna2TextBox3.Text = ""
        Guna2TextBox4.Text = ""
        Guna2TextBox5.Text = ""
        Guna2TextBox7.Text = ""
        Guna2TextBox8.Text = ""
        Guna2ComboBox1.SelectedIndex = 0
        Guna2ComboBox2.Items.Clear()
        Guna2RadioButton1.Checked = False
        Guna2RadioButton2.Checked = False
    End Sub
End Class
