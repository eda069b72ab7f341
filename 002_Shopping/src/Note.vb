''' <summary>
''' A shop: its name (Text) and its number, whose range is unchecked.
''' </summary>
Public Class Note

    Public Text As String
    Public Number As Integer

End Class
