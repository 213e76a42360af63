' Holds a single Object-typed transaction ID for one transaction.
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Public Class Transaction
    Public Property Transaction_ID
End Class
