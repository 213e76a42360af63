' Holds a category's finance value, name and price, all Object-typed.
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Public Class Category
    Public Property Finance
    Public Property Name
    Public Property Price
End Class
