' Stand-in for the FireSharp library (Firebase Realtime Database client), which no registry here
' serves. It makes the real REST calls: GET, PUT and DELETE on {BasePath}{path}.json?auth={AuthSecret}.
Imports System.Net
Imports System.Text
Imports FireSharp.Config
Imports FireSharp.Interfaces
Imports FireSharp.Response
Imports Newtonsoft.Json

Public Class FirebaseClient
    Implements IFirebaseClient

    Private ReadOnly config As FirebaseConfig

    Public Sub New(config As FirebaseConfig)
        Me.config = config
    End Sub

    Public Function [Get](path As String) As FirebaseResponse Implements IFirebaseClient.Get
        Return Send("GET", path, Nothing)
    End Function

    Public Function [Set](path As String, data As Object) As FirebaseResponse Implements IFirebaseClient.Set
        Return Send("PUT", path, JsonConvert.SerializeObject(data))
    End Function

    Public Function Delete(path As String) As FirebaseResponse Implements IFirebaseClient.Delete
        Return Send("DELETE", path, Nothing)
    End Function

    Private Function Send(method As String, path As String, body As String) As FirebaseResponse
        Dim url = config.BasePath & path & ".json?auth=" & Uri.EscapeDataString(If(config.AuthSecret, ""))
        Using web As New WebClient With {.Encoding = Encoding.UTF8}
            web.Headers(HttpRequestHeader.ContentType) = "application/json"
            ' A non-success status throws WebClient's WebException here, where FireSharp throws
            ' its own FirebaseException instead.
            If method = "GET" Then Return New FirebaseResponse(web.DownloadString(url))
            Return New FirebaseResponse(web.UploadString(url, method, If(body, "")))
        End Using
    End Function
End Class

Namespace Config
    Public Class FirebaseConfig
        Public Property AuthSecret As String
        Public Property BasePath As String
    End Class
End Namespace

Namespace Interfaces
    Public Interface IFirebaseClient
        Function [Get](path As String) As FirebaseResponse
        Function [Set](path As String, data As Object) As FirebaseResponse
        Function Delete(path As String) As FirebaseResponse
    End Interface
End Namespace

Namespace Response
    Public Class FirebaseResponse
        Public Sub New(body As String)
            Me.Body = body
        End Sub

        Public ReadOnly Property Body As String

        Public Function ResultAs(Of T)() As T
            Return JsonConvert.DeserializeObject(Of T)(Body)
        End Function
    End Class
End Namespace
