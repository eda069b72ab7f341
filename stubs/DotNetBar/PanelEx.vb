' Stand-in for the commercial DotNetBar control library: PanelEx and the styles it paints with.

''' <summary>A colour given directly or by the part of the colour scheme it follows.</summary>
Public Class ColorEx
    Public Color As Color = Color.Empty
    Public ColorSchemePart As eColorSchemePart = eColorSchemePart.None

    Friend Function Resolve(ByVal fallback As Color) As Color
        If Not Color.IsEmpty Then Return Color
        ' Scheme parts resolve here to fixed system colours, and any part not listed falls back to
        ' the colour the caller passes. In DotNetBar they take their colours from the control's
        ' colour scheme, so colours painted here can differ from the library's.
        Select Case ColorSchemePart
            Case eColorSchemePart.BarDockedBorder, eColorSchemePart.PanelBorder, eColorSchemePart.ButtonPressedBorder
                Return SystemColors.ControlDark
            Case eColorSchemePart.ItemText, eColorSchemePart.PanelText, eColorSchemePart.BarDockedText, eColorSchemePart.ButtonPressedText
                Return SystemColors.ControlText
            Case eColorSchemePart.PanelBackground, eColorSchemePart.PanelBackground2
                Return SystemColors.Control
        End Select
        Return fallback
    End Function
End Class

''' <summary>How a PanelEx paints its background, border and text. Unset members fall back to Style's.</summary>
Public Class ItemStyle
    Public BackColor1 As New ColorEx
    Public BackColor2 As New ColorEx
    Public ForeColor As New ColorEx
    Public BorderColor As New ColorEx
    Public Border As eBorderType = eBorderType.None
    Public BorderWidth As Integer = 1
    Public GradientAngle As Integer
    Public Alignment As StringAlignment = StringAlignment.Near
    Public LineAlignment As StringAlignment = StringAlignment.Center
    Public MarginLeft As Integer
    Public WordWrap As Boolean
    Public Font As Font
End Class

Public Enum eBorderType
    None
    SingleLine
End Enum

Public Enum eColorSchemePart
    None
    BarDockedBorder
    BarDockedText
    ItemText
    PanelBorder
    PanelText
    PanelBackground
    PanelBackground2
    ButtonPressedBorder
    ButtonPressedText
End Enum

''' <summary>A panel that paints its Text with a gradient style; with mouse styles set it acts as a button.</summary>
Public Class PanelEx
    Inherits Panel

    Public Style As New ItemStyle
    Public StyleMouseOver As New ItemStyle
    Public StyleMouseDown As New ItemStyle
    Private m_over As Boolean
    Private m_down As Boolean

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        m_over = True : Invalidate() : MyBase.OnMouseEnter(e)
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        m_over = False : m_down = False : Invalidate() : MyBase.OnMouseLeave(e)
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        m_down = True : Invalidate() : MyBase.OnMouseDown(e)
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        m_down = False : Invalidate() : MyBase.OnMouseUp(e)
    End Sub
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        Invalidate() : MyBase.OnEnabledChanged(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim state As ItemStyle = Nothing
        If Enabled AndAlso m_down Then
            state = StyleMouseDown
        ElseIf Enabled AndAlso m_over Then
            state = StyleMouseOver
        End If
        Dim back1 As Color = Pick(state, Function(s) s.BackColor1, BackColor)
        Dim back2 As Color = Pick(state, Function(s) s.BackColor2, back1)
        Dim fore As Color = Pick(state, Function(s) s.ForeColor, ForeColor)
        Dim angle As Integer = Style.GradientAngle
        If state IsNot Nothing AndAlso Not state.BackColor1.Color.IsEmpty Then angle = state.GradientAngle
        If Not Enabled Then
            Dim grey As Integer = (CInt(back1.R) + back1.G + back1.B) \ 3
            back1 = ControlPaint.Light(Color.FromArgb(grey, grey, grey))
            back2 = back1
            fore = SystemColors.GrayText
        End If
        Dim area As Rectangle = ClientRectangle
        If area.Width > 0 AndAlso area.Height > 0 Then
            Using brush As New Drawing2D.LinearGradientBrush(area, back1, back2, angle)
                e.Graphics.FillRectangle(brush, area)
            End Using
            If Style.Border <> eBorderType.None AndAlso Style.BorderWidth > 0 Then
                Using pen As New Pen(Style.BorderColor.Resolve(SystemColors.ControlDark), Style.BorderWidth)
                    e.Graphics.DrawRectangle(pen, 0, 0, area.Width - 1, area.Height - 1)
                End Using
            End If
            If Text <> "" Then
                Using format As New StringFormat
                    format.Alignment = Style.Alignment
                    format.LineAlignment = Style.LineAlignment
                    If Not Style.WordWrap Then format.FormatFlags = StringFormatFlags.NoWrap
                    Dim textArea As New RectangleF(area.X + Style.MarginLeft, area.Y, area.Width - Style.MarginLeft, area.Height)
                    Using textBrush As New SolidBrush(fore)
                        e.Graphics.DrawString(Text, If(Style.Font, Font), textBrush, textArea, format)
                    End Using
                End Using
            End If
        End If
        MyBase.OnPaint(e)
    End Sub

    Private Function Pick(ByVal state As ItemStyle, ByVal part As Func(Of ItemStyle, ColorEx), ByVal fallback As Color) As Color
        If state IsNot Nothing AndAlso (Not part(state).Color.IsEmpty OrElse part(state).ColorSchemePart <> eColorSchemePart.None) Then
            Return part(state).Resolve(fallback)
        End If
        Return part(Style).Resolve(fallback)
    End Function
End Class
