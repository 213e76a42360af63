' Stand-in for the class a.d that holds the strings the program hides from its readers. Nothing
' is decoded here: each member returns its own name.
Namespace a
    Public Class d
        Public Shared Function 뻫() As String
            Return "뻫"
        End Function

        Public Shared Function 뽃() As String
            Return "뽃"
        End Function

        Public Shared Function 뼖() As String
            Return "뼖"
        End Function
    End Class
End Namespace
