''' <summary>
''' Holds a user's login and profile fields and compares two users' credentials; IsEqual records why
''' a comparison failed in shared state, which ShowError then displays.
''' </summary>
Public Class UserData

    Public Property username As String
    Public Property password As String
    Public Property discordid As String
    Public Property commission As String
    Public Property charactername As String

    ''' <summary>
    ''' One value is shared by all instances, so each failing IsEqual call overwrites it.
    ''' </summary>
    Private Shared errorstr As String = "Error Finding Workspace"

    Shared Sub ShowError()

        Forms.Login.Guna2MessageDialog1.Show(errorstr)
    End Sub

    Shared Function IsEqual(ByVal user1 As UserData, ByVal user2 As UserData)
        If user1 Is Nothing Or user2 Is Nothing Then
            errorstr = "Error Finding Workspace"
            Return False
        End If
        ' A missing user and a mismatched username give the same message.
        If Not user1.username = user2.username Then
            errorstr = "Error Finding Workspace"
            Return False
        End If
        If Not user1.password = user2.password Then
            errorstr = "Wrong Password"
            Return False
        End If
        ' Only the username and password are compared.
        Return True
    End Function

End Class
