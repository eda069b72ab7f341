''' <summary>
''' A Product adding Margin and Surcharge; its constructor sets Price and Margin to zero.
''' </summary>
Public Class ProductOffer
    Inherits Shopping.Product

    Public Margin As Single
    Public Surcharge As Single

    Public Sub New()
        Price = 0.0
        Margin = 0.0
    End Sub
End Class
