Partial Public Class DatabaseSelectionForm
Inherits RootForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ContentPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StatusBarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CancelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OkPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DatabaseList As System.Windows.Forms.ListBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ContentPanel = New DevComponents.DotNetBar.PanelEx
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
        Me.CancelPanel = New DevComponents.DotNetBar.PanelEx
        Me.OkPanel = New DevComponents.DotNetBar.PanelEx
        Me.DatabaseList = New System.Windows.Forms.ListBox
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.MessageLabel)
        Me.ContentPanel.Controls.Add(Me.StatusBarPanel)
        Me.ContentPanel.Controls.Add(Me.CancelPanel)
        Me.ContentPanel.Controls.Add(Me.OkPanel)
        Me.ContentPanel.Controls.Add(Me.DatabaseList)
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(296, 168)
        Me.ContentPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ContentPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ContentPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ContentPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ContentPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ContentPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ContentPanel.Style.GradientAngle = 90
        Me.ContentPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ContentPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ContentPanel.TabIndex = 10
        '
        'MessageLabel
        '
        Me.MessageLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MessageLabel.Location = New System.Drawing.Point(8, 8)
        Me.MessageLabel.Name = "lMessage"
        Me.MessageLabel.Size = New System.Drawing.Size(280, 23)
        Me.MessageLabel.TabIndex = 10
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBarPanel
        '
        Me.StatusBarPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBarPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusBarPanel.Location = New System.Drawing.Point(0, 144)
        Me.StatusBarPanel.Name = "StatusBarArt"
        Me.StatusBarPanel.Size = New System.Drawing.Size(294, 24)
        Me.StatusBarPanel.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.StatusBarPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StatusBarPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusBarPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.StatusBarPanel.Style.BorderWidth = 0
        Me.StatusBarPanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBarPanel.Style.ForeColor.Color = System.Drawing.Color.White
        Me.StatusBarPanel.Style.GradientAngle = 90
        Me.StatusBarPanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.StatusBarPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBarPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBarPanel.TabIndex = 9
        '
        'CancelPanel
        '
        Me.CancelPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelPanel.Location = New System.Drawing.Point(96, 112)
        Me.CancelPanel.Name = "btAnnule"
        Me.CancelPanel.Size = New System.Drawing.Size(88, 24)
        Me.CancelPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CancelPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CancelPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CancelPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.CancelPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.CancelPanel.Style.GradientAngle = 90
        Me.CancelPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CancelPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CancelPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CancelPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CancelPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CancelPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CancelPanel.StyleMouseOver.GradientAngle = 90
        Me.CancelPanel.TabIndex = 8
        '
        'OkPanel
        '
        Me.OkPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkPanel.Location = New System.Drawing.Point(192, 112)
        Me.OkPanel.Name = "btOK"
        Me.OkPanel.Size = New System.Drawing.Size(88, 24)
        Me.OkPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.OkPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.OkPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.OkPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.OkPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.OkPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.OkPanel.Style.GradientAngle = 90
        Me.OkPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.OkPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.OkPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.OkPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.OkPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.OkPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.OkPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.OkPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.OkPanel.StyleMouseOver.GradientAngle = 90
        Me.OkPanel.TabIndex = 7
        '
        'DatabaseList
        '
        Me.DatabaseList.Location = New System.Drawing.Point(8, 32)
        Me.DatabaseList.Name = "lbBdd"
        Me.DatabaseList.Size = New System.Drawing.Size(272, 69)
        Me.DatabaseList.TabIndex = 0
        '
        'fOpenBdd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(290, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fOpenBdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
