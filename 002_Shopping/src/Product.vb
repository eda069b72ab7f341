''' <summary>
''' Holds a product's pricing, category and stock limits; Price and Discount start at zero, and
''' ToString returns Name.
''' </summary>
Public Class Product

    Public Name As String
    Public Unit As String
    Public Price As Single = 0.0
    Public Category As String
    Public Discount As Single = 0.0
    Public Quantity As Integer
    Public MinStock As Integer
    Public MaxStock As Integer

    Public Overrides Function ToString() As String
        Return Name
    End Function

End Class
