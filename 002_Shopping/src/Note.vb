''' <summary>
''' A plain note text with an integer priority, whose range is unchecked.
''' </summary>
Public Class Note

    Public Text As String
    Public Priority As Integer

End Class
