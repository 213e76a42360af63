''' <summary>
''' Holds a webhook and commission percentage as untyped properties.
''' </summary>
Public Class DiscWebvb
    Property Webhook
    Property Commission_Percentage

End Class
