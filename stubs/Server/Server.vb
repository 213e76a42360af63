' Stand-in for the two servers the app talks to, which can't be had here: the Firebase Realtime
' Database (its REST interface: GET, PUT and DELETE on /{path}.json, a PUT resolving the server
' value {".sv": {"increment": n}} and answering what it stored) and the Discord webhook (a
' POST of form fields on /webhook, each field printed). It listens on 127.0.0.1:8099 and holds the
' JSON tree in memory, loaded at start from the seed file named as its argument.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Module Server
    Const Prefix = "http://127.0.0.1:8099/"
    Const WebhookPath = "/webhook"
    Dim tree As JObject

    Sub Main(args As String())
        tree = JObject.Parse(File.ReadAllText(args(0)))
        Dim listener As New HttpListener()
        listener.Prefixes.Add(Prefix)
        listener.Start()
        Console.WriteLine("Stand-in database and webhook listening on " & Prefix)
        Do
            Dim context = listener.GetContext()
            Try
                Handle(context)
            Catch ex As Exception
                context.Response.StatusCode = 400
                Reply(context, JsonConvert.SerializeObject(New With {.error = ex.Message}))
            End Try
        Loop
    End Sub

    Sub Handle(context As HttpListenerContext)
        Dim request = context.Request
        Dim body = New StreamReader(request.InputStream, Encoding.UTF8).ReadToEnd()
        Dim path = Uri.UnescapeDataString(request.Url.AbsolutePath)
        If request.HttpMethod = "POST" AndAlso path = WebhookPath Then
            For Each field In body.Split("&"c)
                Dim pair = field.Split({"="c}, 2)
                Console.WriteLine("webhook " & WebUtility.UrlDecode(pair(0)) & ": " & WebUtility.UrlDecode(pair.ElementAtOrDefault(1)))
            Next
            context.Response.StatusCode = 204
            context.Response.Close()
            Return
        End If
        If Not path.EndsWith(".json") Then Throw New ArgumentException("not a database path: " & path)
        Dim keys = path.Substring(0, path.Length - 5).Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
        Select Case request.HttpMethod
            Case "GET"
                Reply(context, If(Find(keys), JValue.CreateNull()).ToString(Formatting.None))
            Case "PUT", "DELETE"
                Dim value = If(request.HttpMethod = "PUT", Resolve(JToken.Parse(body), Find(keys)), JValue.CreateNull())
                If keys.Length = 0 Then
                    tree = If(TryCast(value, JObject), New JObject)
                Else
                    SetNode(tree, keys, 0, value)
                End If
                Reply(context, value.ToString(Formatting.None))
            Case Else
                Throw New ArgumentException("unsupported method " & request.HttpMethod)
        End Select
    End Sub

    Function Find(keys As String()) As JToken
        Dim node As JToken = tree
        For Each key In keys
            node = TryCast(node, JObject)?(key)
        Next
        Return node
    End Function

    ''' <summary>
    ''' Replaces each {".sv": {"increment": n}} in value by the whole number stored in its place
    ''' (none counts as 0) plus n, as Firebase does; requests are handled one at a time.
    ''' </summary>
    Function Resolve(value As JToken, current As JToken) As JToken
        Dim node = TryCast(value, JObject)
        If node Is Nothing Then Return value
        Dim increment = node.SelectToken("['.sv'].increment")
        If increment IsNot Nothing Then
            Return New JValue(If(current?.Type = JTokenType.Integer, CLng(current), 0L) + CLng(increment))
        End If
        For Each child In node.Properties().ToList()
            child.Value = Resolve(child.Value, TryCast(current, JObject)?(child.Name))
        Next
        Return node
    End Function

    ''' <summary>
    ''' Sets the node at keys(depth...) under parent, creating the nodes above it. A null value
    ''' removes the node, and a node left with no children goes too, as in Firebase. Answers whether
    ''' parent is left empty.
    ''' </summary>
    Function SetNode(parent As JObject, keys As String(), depth As Integer, value As JToken) As Boolean
        Dim key = keys(depth)
        If depth = keys.Length - 1 Then
            If value.Type = JTokenType.Null Then parent.Remove(key) Else parent(key) = value
        Else
            Dim child = TryCast(parent(key), JObject)
            If child Is Nothing AndAlso value.Type <> JTokenType.Null Then
                child = New JObject
                parent(key) = child
            End If
            If child IsNot Nothing AndAlso SetNode(child, keys, depth + 1, value) Then parent.Remove(key)
        End If
        Return parent.Count = 0
    End Function

    Sub Reply(context As HttpListenerContext, json As String)
        Dim bytes = Encoding.UTF8.GetBytes(json)
        context.Response.ContentType = "application/json; charset=utf-8"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub
End Module
