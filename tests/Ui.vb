' Test helper: runs the app's forms on one UI thread, as the app does (their default instances
' belong to the thread that makes them), and answers every message box the app shows.
Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Public ReadOnly Shown As New ConcurrentQueue(Of String)
    ''' <summary>The button the next message boxes are answered with (by default their first:
    ''' OK, or Yes).</summary>
    Public Answer As DialogResult = DialogResult.None
    Private ReadOnly invoker As Control = Start()

    Private Function Start() As Control
        Dim made As New BlockingCollection(Of Control)
        Dim uiThread As New Thread(Sub()
                                       Dim c As New Control()
                                       Dim handle = c.Handle
                                       made.Add(c)
                                       Application.Run()
                                   End Sub) With {.IsBackground = True}
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        Dim answerer As New Thread(AddressOf AnswerBoxes) With {.IsBackground = True}
        answerer.Start()
        Return made.Take()
    End Function

    ''' <summary>Mono's message box is a form of its own; its text and buttons are private.</summary>
    Private Sub AnswerBoxes()
        Dim answered As New HashSet(Of Form)
        Do
            Thread.Sleep(50)
            For Each box In Application.OpenForms.Cast(Of Form).ToArray()
                If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible OrElse answered.Contains(box) Then Continue For
                answered.Add(box)
                Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
                Shown.Enqueue(CStr(box.GetType().GetField("msgbox_text", flags).GetValue(box)))
                Dim buttons = CType(box.GetType().GetField("buttons", flags).GetValue(box), Button())
                Dim choice = buttons.First(Function(b) b IsNot Nothing AndAlso (Answer = DialogResult.None OrElse b.DialogResult = Answer))
                box.BeginInvoke(New Action(AddressOf choice.PerformClick))
            Next
        Loop
    End Sub

    Sub Run(action As Action)
        invoker.Invoke(action)
    End Sub

    Function [Get](Of T)(read As Func(Of T)) As T
        Return CType(invoker.Invoke(read), T)
    End Function

    ''' <summary>Waits up to 20 s for the condition, read on the UI thread.</summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do Until [Get](condition)
            Assert.True(DateTime.Now < deadline, "timed out")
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

    ''' <summary>Starts as the app starts: a fresh login window, shown, with no screen opened yet.</summary>
    Sub OpenLogin()
        Run(Sub()
                App.Forms.Login = Nothing
                App.Forms.Main = Nothing
                App.Forms.AdminMain = Nothing
                App.Forms.Login.Show()
            End Sub)
        TakeShown()
        Answer = DialogResult.None
    End Sub

    ''' <summary>Types the name and password into the login window and presses Login.</summary>
    Sub LogIn(name As String, password As String)
        Run(Sub()
                App.Forms.Login.Guna2TextBox1.Text = name
                App.Forms.Login.Guna2TextBox2.Text = password
                App.Forms.Login.Guna2GradientButton1.PerformClick()
            End Sub)
    End Sub
End Module
