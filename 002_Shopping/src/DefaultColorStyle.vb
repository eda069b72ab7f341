''' <summary>
''' Adds nothing to ColorStyle, so it keeps white channels and zero Number.
''' </summary>
Public Class DefaultColorStyle
    Inherits Shopping.ColorStyle
End Class
