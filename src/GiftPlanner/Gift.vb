' Holds one gift's name, price, recipient and occasion as settable properties.
Namespace GiftPlanner
Public Class Gift
    Public Property Name As String
    Public Property Price As Decimal
    Public Property Recipient As String
    Public Property Occasion As String
End Class
End Namespace
