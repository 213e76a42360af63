' Holds one vehicle sale, combining vehicle, customer, payment and seller details with price and
' commission; each property is Object-typed.
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Public Class InsData
    Public Property Vehicle_Name
    Public Property Price
    Public Property Commission
    Public Property TimeStamp
    Public Property Customer_Name
    Public Property Customer_ID
    Public Property Phone_No
    Public Property Vehicle_Plate_Number
    Public Property Payment_Method
    Public Property Sold_By
    Public Property TID
End Class
