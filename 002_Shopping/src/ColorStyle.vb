Public Class ColorStyle

    Public Code As String
    Public Label As String
    Public Number As Integer
    ''' <summary>
    ''' Colour channels start at 255 each while Number starts at 0.
    ''' </summary>
    Public Red As Integer = 255
    Public Green As Integer = 255
    Public Blue As Integer = 255

End Class
