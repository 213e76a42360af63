' Test helper: runs the app's forms on one UI thread, as the app does (their default instances
' belong to the thread that makes them), answers every dialog the app shows, and reads the
' stand-in database.
Imports System.Collections.Concurrent
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Newtonsoft.Json.Linq
Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Public ReadOnly Shown As New ConcurrentQueue(Of String)
    ''' <summary>Called with each message box's text before it is answered.</summary>
    Public WhenShown As Action(Of String)
    ''' <summary>The folder that a folder dialog is answered with; Nothing cancels it.</summary>
    Public Folder As String
    Private ReadOnly invoker As Control = Start()

    Private Function Start() As Control
        Dim made As New BlockingCollection(Of Control)
        Dim uiThread As New Thread(Sub()
                                       Dim c As New Control()
                                       Dim handle = c.Handle
                                       made.Add(c)
                                       ' Mono at times fails to paint a label (a GDI+ error); it is
                                       ' logged rather than shown in a dialog that would stop the run.
                                       AddHandler Application.ThreadException, Sub(sender, e) Console.Error.WriteLine(e.Exception)
                                       Application.Run()
                                   End Sub) With {.IsBackground = True}
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        Dim answerer As New Thread(AddressOf AnswerDialogs) With {.IsBackground = True}
        answerer.Start()
        Return made.Take()
    End Function

    ''' <summary>
    ''' Answers each message box with its first button (OK, or Yes), again on each pass until it has
    ''' closed: a click that comes before the box takes it is lost. Mono's message box and folder
    ''' dialog are forms of their own, whose text, buttons and owner are private.
    ''' </summary>
    Private Sub AnswerDialogs()
        Dim recorded As New HashSet(Of Form)
        Do
            Thread.Sleep(50)
            For Each dialog In OpenForms()
                If Not dialog.Visible Then Continue For
                Dim type = dialog.GetType()
                If type.Name = "MessageBoxForm" Then
                    If recorded.Add(dialog) Then
                        Dim text = [Private](Of String)(dialog, "msgbox_text")
                        WhenShown?.Invoke(text)
                        Shown.Enqueue(text)
                    End If
                    Dim buttons = [Private](Of Button())(dialog, "buttons")
                    Answer(dialog, AddressOf buttons(0).PerformClick)
                ElseIf type.Name = "DialogForm" Then
                    Dim browser = [Private](Of FolderBrowserDialog)(dialog, "owner")
                    Answer(dialog, Sub()
                                       If Folder IsNot Nothing Then browser.SelectedPath = Folder
                                       dialog.DialogResult = If(Folder Is Nothing, DialogResult.Cancel, DialogResult.OK)
                                   End Sub)
                End If
            Next
        Loop
    End Sub

    Private Sub Answer(dialog As Form, action As Action)
        Try
            dialog.BeginInvoke(Sub() If dialog.Visible Then action())
        Catch ex As InvalidOperationException ' closed in the meantime
        End Try
    End Sub

    Private Function [Private](Of T)(dialog As Form, field As String) As T
        Return CType(dialog.GetType().GetField(field, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog), T)
    End Function

    Private Function OpenForms() As Form()
        Do
            Try
                Return Application.OpenForms.Cast(Of Form).ToArray()
            Catch ex As InvalidOperationException ' the list changed while it was read
            End Try
        Loop
    End Function

    ''' <summary>The windows open now, with the text of each message box.</summary>
    Private Function StillOpen() As String
        Return String.Join(", ", From form In OpenForms() Where form.Visible
                                 Select If(form.GetType().Name = "MessageBoxForm",
                                           "message box """ & [Private](Of String)(form, "msgbox_text") & """",
                                           form.GetType().Name))
    End Function

    Sub Run(action As Action)
        [Get](Of Object)(Function()
                             action()
                             Return Nothing
                         End Function)
    End Sub

    ''' <summary>Reads on the UI thread; fails, naming the open windows, when it is stuck for 60 s.</summary>
    Function [Get](Of T)(read As Func(Of T)) As T
        Dim pending = invoker.BeginInvoke(read)
        If Not pending.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then Assert.Fail("the UI thread is stuck; open: " & StillOpen())
        Return CType(invoker.EndInvoke(pending), T)
    End Function

    ''' <summary>Waits up to 20 s for the condition, read on the UI thread.</summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do Until [Get](condition)
            If DateTime.Now >= deadline Then Assert.Fail("timed out; open: " & StillOpen())
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>The message boxes shown since the last call.</summary>
    Function TakeShown() As String()
        Dim texts As New List(Of String), text As String = Nothing
        Do While Shown.TryDequeue(text)
            texts.Add(text)
        Loop
        Return texts.ToArray()
    End Function

    ''' <summary>Starts as the app starts: fresh forms, and the login window shown.</summary>
    Sub OpenLogin()
        Run(Sub()
                App.Forms.Login = Nothing
                App.Forms.Main = Nothing
                App.Forms.AdminMain = Nothing
                App.Forms.Login.Show()
            End Sub)
        TakeShown()
    End Sub

    ''' <summary>Types the name and password into the login window and presses Login.</summary>
    Sub LogIn(name As String, password As String)
        Run(Sub()
                App.Forms.Login.Guna2TextBox1.Text = name
                App.Forms.Login.Guna2TextBox2.Text = password
                App.Forms.Login.Guna2GradientButton1.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Reads a node of the stand-in database.</summary>
    Function Db(path As String) As JToken
        Using web As New WebClient With {.Encoding = Text.Encoding.UTF8}
            Return JToken.Parse(web.DownloadString(BasePath & path & ".json"))
        End Using
    End Function

    ''' <summary>Stores a sale in the stand-in database, as the sales screen stores one.</summary>
    Sub PutSale(tid As Integer, customer As String)
        Using web As New WebClient With {.Encoding = Text.Encoding.UTF8}
            web.UploadString(BasePath & "Transactionn/" & tid & ".json", "PUT", New JObject From {
                {"Sold_By", "jsmith"}, {"Vehicle_Name", "A4 Audi "}, {"Vehicle_Plate_Number", "XY12ZZZ"},
                {"Customer_Name", customer}, {"Customer_ID", "C-" & tid}, {"Price", "42000"},
                {"Payment_Method", "Cash"}, {"Commission", "4200"}, {"TimeStamp", "12/1/2026 10:00:00"},
                {"Phone_No", "555-0100"}, {"TID", tid.ToString()}}.ToString())
        End Using
    End Sub

    ReadOnly Property BasePath As String
        Get
            Return Premium_Deluxe_Motorsport_2._0.My.MySettings.Default.BasePath
        End Get
    End Property
End Module
