''' <summary>
''' A ColorStyle that starts white and unplaced, and shows its Label through ToString.
''' </summary>
Public Class NamedColorStyle
    Inherits Shopping.ColorStyle

    Public IsPlaced As Boolean

    Public Sub New()
        Red = 255
        Green = 255
        Blue = 255
        IsPlaced = False
    End Sub

    Public Overrides Function ToString() As String
        Return (Label)
    End Function

End Class
