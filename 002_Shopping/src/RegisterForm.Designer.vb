Partial Class RegisterForm
    Inherits RootForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents FormPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MessagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents YaskifoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CancelButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TitlePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BradeVoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RegisterForm))
        Me.FormPanel = New DevComponents.DotNetBar.PanelEx
        Me.MessagePanel = New DevComponents.DotNetBar.PanelEx
        Me.YaskifoLink = New System.Windows.Forms.LinkLabel
        Me.BradeVoLink = New System.Windows.Forms.LinkLabel
        Me.KeyLabel = New System.Windows.Forms.Label
        Me.KeyTextBox = New System.Windows.Forms.TextBox
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.OkButton = New DevComponents.DotNetBar.PanelEx
        Me.CancelButton = New DevComponents.DotNetBar.PanelEx
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.StatusBar = New DevComponents.DotNetBar.PanelEx
        Me.TitlePanel = New DevComponents.DotNetBar.PanelEx
        Me.FormPanel.SuspendLayout()
        Me.MessagePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormPanel
        '
        Me.FormPanel.AccessibleDescription = resources.GetString("PanelEx31.AccessibleDescription")
        Me.FormPanel.AccessibleName = resources.GetString("PanelEx31.AccessibleName")
        Me.FormPanel.Anchor = CType(resources.GetObject("PanelEx31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FormPanel.AutoScroll = CType(resources.GetObject("PanelEx31.AutoScroll"), Boolean)
        Me.FormPanel.AutoScrollMargin = CType(resources.GetObject("PanelEx31.AutoScrollMargin"), System.Drawing.Size)
        Me.FormPanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx31.AutoScrollMinSize"), System.Drawing.Size)
        Me.FormPanel.Controls.Add(Me.MessagePanel)
        Me.FormPanel.Controls.Add(Me.BradeVoLink)
        Me.FormPanel.Controls.Add(Me.KeyLabel)
        Me.FormPanel.Controls.Add(Me.KeyTextBox)
        Me.FormPanel.Controls.Add(Me.FirstNameLabel)
        Me.FormPanel.Controls.Add(Me.FirstNameTextBox)
        Me.FormPanel.Controls.Add(Me.OkButton)
        Me.FormPanel.Controls.Add(Me.CancelButton)
        Me.FormPanel.Controls.Add(Me.NameLabel)
        Me.FormPanel.Controls.Add(Me.NameTextBox)
        Me.FormPanel.Dock = CType(resources.GetObject("PanelEx31.Dock"), System.Windows.Forms.DockStyle)
        Me.FormPanel.Enabled = CType(resources.GetObject("PanelEx31.Enabled"), Boolean)
        Me.FormPanel.Font = CType(resources.GetObject("PanelEx31.Font"), System.Drawing.Font)
        Me.FormPanel.ImeMode = CType(resources.GetObject("PanelEx31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FormPanel.Location = CType(resources.GetObject("PanelEx31.Location"), System.Drawing.Point)
        Me.FormPanel.Name = "PanelEx31"
        Me.FormPanel.RightToLeft = CType(resources.GetObject("PanelEx31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FormPanel.Size = CType(resources.GetObject("PanelEx31.Size"), System.Drawing.Size)
        Me.FormPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.FormPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.FormPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.FormPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.FormPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.FormPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.FormPanel.Style.GradientAngle = 90
        Me.FormPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.FormPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.FormPanel.TabIndex = CType(resources.GetObject("PanelEx31.TabIndex"), Integer)
        Me.FormPanel.Text = resources.GetString("PanelEx31.Text")
        Me.FormPanel.Visible = CType(resources.GetObject("PanelEx31.Visible"), Boolean)
        '
        'MessagePanel
        '
        Me.MessagePanel.AccessibleDescription = resources.GetString("lMessage.AccessibleDescription")
        Me.MessagePanel.AccessibleName = resources.GetString("lMessage.AccessibleName")
        Me.MessagePanel.Anchor = CType(resources.GetObject("lMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MessagePanel.AutoScroll = CType(resources.GetObject("lMessage.AutoScroll"), Boolean)
        Me.MessagePanel.AutoScrollMargin = CType(resources.GetObject("lMessage.AutoScrollMargin"), System.Drawing.Size)
        Me.MessagePanel.AutoScrollMinSize = CType(resources.GetObject("lMessage.AutoScrollMinSize"), System.Drawing.Size)
        Me.MessagePanel.Controls.Add(Me.YaskifoLink)
        Me.MessagePanel.Dock = CType(resources.GetObject("lMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.MessagePanel.Enabled = CType(resources.GetObject("lMessage.Enabled"), Boolean)
        Me.MessagePanel.Font = CType(resources.GetObject("lMessage.Font"), System.Drawing.Font)
        Me.MessagePanel.ImeMode = CType(resources.GetObject("lMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MessagePanel.Location = CType(resources.GetObject("lMessage.Location"), System.Drawing.Point)
        Me.MessagePanel.Name = "lMessage"
        Me.MessagePanel.RightToLeft = CType(resources.GetObject("lMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MessagePanel.Size = CType(resources.GetObject("lMessage.Size"), System.Drawing.Size)
        Me.MessagePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MessagePanel.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.MessagePanel.Style.BackColor2.Color = System.Drawing.Color.AliceBlue
        Me.MessagePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.MessagePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MessagePanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.MessagePanel.Style.GradientAngle = 90
        Me.MessagePanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.MessagePanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.MessagePanel.TabIndex = CType(resources.GetObject("lMessage.TabIndex"), Integer)
        Me.MessagePanel.Text = resources.GetString("lMessage.Text")
        Me.MessagePanel.Visible = CType(resources.GetObject("lMessage.Visible"), Boolean)
        '
        'YaskifoLink
        '
        Me.YaskifoLink.AccessibleDescription = resources.GetString("llYaskifo.AccessibleDescription")
        Me.YaskifoLink.AccessibleName = resources.GetString("llYaskifo.AccessibleName")
        Me.YaskifoLink.Anchor = CType(resources.GetObject("llYaskifo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.YaskifoLink.AutoSize = CType(resources.GetObject("llYaskifo.AutoSize"), Boolean)
        Me.YaskifoLink.Dock = CType(resources.GetObject("llYaskifo.Dock"), System.Windows.Forms.DockStyle)
        Me.YaskifoLink.Enabled = CType(resources.GetObject("llYaskifo.Enabled"), Boolean)
        Me.YaskifoLink.Font = CType(resources.GetObject("llYaskifo.Font"), System.Drawing.Font)
        Me.YaskifoLink.Image = CType(resources.GetObject("llYaskifo.Image"), System.Drawing.Image)
        Me.YaskifoLink.ImageAlign = CType(resources.GetObject("llYaskifo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.YaskifoLink.ImageIndex = CType(resources.GetObject("llYaskifo.ImageIndex"), Integer)
        Me.YaskifoLink.ImeMode = CType(resources.GetObject("llYaskifo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.YaskifoLink.LinkArea = CType(resources.GetObject("llYaskifo.LinkArea"), System.Windows.Forms.LinkArea)
        Me.YaskifoLink.Location = CType(resources.GetObject("llYaskifo.Location"), System.Drawing.Point)
        Me.YaskifoLink.Name = "llYaskifo"
        Me.YaskifoLink.RightToLeft = CType(resources.GetObject("llYaskifo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.YaskifoLink.Size = CType(resources.GetObject("llYaskifo.Size"), System.Drawing.Size)
        Me.YaskifoLink.TabIndex = CType(resources.GetObject("llYaskifo.TabIndex"), Integer)
        Me.YaskifoLink.TabStop = True
        Me.YaskifoLink.Text = resources.GetString("llYaskifo.Text")
        Me.YaskifoLink.TextAlign = CType(resources.GetObject("llYaskifo.TextAlign"), System.Drawing.ContentAlignment)
        Me.YaskifoLink.Visible = CType(resources.GetObject("llYaskifo.Visible"), Boolean)
        '
        'BradeVoLink
        '
        Me.BradeVoLink.AccessibleDescription = resources.GetString("llBradeVo.AccessibleDescription")
        Me.BradeVoLink.AccessibleName = resources.GetString("llBradeVo.AccessibleName")
        Me.BradeVoLink.Anchor = CType(resources.GetObject("llBradeVo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BradeVoLink.AutoSize = CType(resources.GetObject("llBradeVo.AutoSize"), Boolean)
        Me.BradeVoLink.Dock = CType(resources.GetObject("llBradeVo.Dock"), System.Windows.Forms.DockStyle)
        Me.BradeVoLink.Enabled = CType(resources.GetObject("llBradeVo.Enabled"), Boolean)
        Me.BradeVoLink.Font = CType(resources.GetObject("llBradeVo.Font"), System.Drawing.Font)
        Me.BradeVoLink.Image = CType(resources.GetObject("llBradeVo.Image"), System.Drawing.Image)
        Me.BradeVoLink.ImageAlign = CType(resources.GetObject("llBradeVo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BradeVoLink.ImageIndex = CType(resources.GetObject("llBradeVo.ImageIndex"), Integer)
        Me.BradeVoLink.ImeMode = CType(resources.GetObject("llBradeVo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BradeVoLink.LinkArea = CType(resources.GetObject("llBradeVo.LinkArea"), System.Windows.Forms.LinkArea)
        Me.BradeVoLink.Location = CType(resources.GetObject("llBradeVo.Location"), System.Drawing.Point)
        Me.BradeVoLink.Name = "llBradeVo"
        Me.BradeVoLink.RightToLeft = CType(resources.GetObject("llBradeVo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BradeVoLink.Size = CType(resources.GetObject("llBradeVo.Size"), System.Drawing.Size)
        Me.BradeVoLink.TabIndex = CType(resources.GetObject("llBradeVo.TabIndex"), Integer)
        Me.BradeVoLink.TabStop = True
        Me.BradeVoLink.Text = resources.GetString("llBradeVo.Text")
        Me.BradeVoLink.TextAlign = CType(resources.GetObject("llBradeVo.TextAlign"), System.Drawing.ContentAlignment)
        Me.BradeVoLink.Visible = CType(resources.GetObject("llBradeVo.Visible"), Boolean)
        '
        'KeyLabel
        '
        Me.KeyLabel.AccessibleDescription = resources.GetString("lCle.AccessibleDescription")
        Me.KeyLabel.AccessibleName = resources.GetString("lCle.AccessibleName")
        Me.KeyLabel.Anchor = CType(resources.GetObject("lCle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.KeyLabel.AutoSize = CType(resources.GetObject("lCle.AutoSize"), Boolean)
        Me.KeyLabel.Dock = CType(resources.GetObject("lCle.Dock"), System.Windows.Forms.DockStyle)
        Me.KeyLabel.Enabled = CType(resources.GetObject("lCle.Enabled"), Boolean)
        Me.KeyLabel.Font = CType(resources.GetObject("lCle.Font"), System.Drawing.Font)
        Me.KeyLabel.Image = CType(resources.GetObject("lCle.Image"), System.Drawing.Image)
        Me.KeyLabel.ImageAlign = CType(resources.GetObject("lCle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.KeyLabel.ImageIndex = CType(resources.GetObject("lCle.ImageIndex"), Integer)
        Me.KeyLabel.ImeMode = CType(resources.GetObject("lCle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyLabel.Location = CType(resources.GetObject("lCle.Location"), System.Drawing.Point)
        Me.KeyLabel.Name = "lCle"
        Me.KeyLabel.RightToLeft = CType(resources.GetObject("lCle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.KeyLabel.Size = CType(resources.GetObject("lCle.Size"), System.Drawing.Size)
        Me.KeyLabel.TabIndex = CType(resources.GetObject("lCle.TabIndex"), Integer)
        Me.KeyLabel.Text = resources.GetString("lCle.Text")
        Me.KeyLabel.TextAlign = CType(resources.GetObject("lCle.TextAlign"), System.Drawing.ContentAlignment)
        Me.KeyLabel.Visible = CType(resources.GetObject("lCle.Visible"), Boolean)
        '
        'KeyTextBox
        '
        Me.KeyTextBox.AccessibleDescription = resources.GetString("TxtKey1.AccessibleDescription")
        Me.KeyTextBox.AccessibleName = resources.GetString("TxtKey1.AccessibleName")
        Me.KeyTextBox.Anchor = CType(resources.GetObject("TxtKey1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.KeyTextBox.AutoSize = CType(resources.GetObject("TxtKey1.AutoSize"), Boolean)
        Me.KeyTextBox.BackgroundImage = CType(resources.GetObject("TxtKey1.BackgroundImage"), System.Drawing.Image)
        Me.KeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyTextBox.Dock = CType(resources.GetObject("TxtKey1.Dock"), System.Windows.Forms.DockStyle)
        Me.KeyTextBox.Enabled = CType(resources.GetObject("TxtKey1.Enabled"), Boolean)
        Me.KeyTextBox.Font = CType(resources.GetObject("TxtKey1.Font"), System.Drawing.Font)
        Me.KeyTextBox.ImeMode = CType(resources.GetObject("TxtKey1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyTextBox.Location = CType(resources.GetObject("TxtKey1.Location"), System.Drawing.Point)
        Me.KeyTextBox.MaxLength = CType(resources.GetObject("TxtKey1.MaxLength"), Integer)
        Me.KeyTextBox.Multiline = CType(resources.GetObject("TxtKey1.Multiline"), Boolean)
        Me.KeyTextBox.Name = "TxtKey1"
        Me.KeyTextBox.PasswordChar = CType(resources.GetObject("TxtKey1.PasswordChar"), Char)
        Me.KeyTextBox.RightToLeft = CType(resources.GetObject("TxtKey1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.KeyTextBox.ScrollBars = CType(resources.GetObject("TxtKey1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.KeyTextBox.Size = CType(resources.GetObject("TxtKey1.Size"), System.Drawing.Size)
        Me.KeyTextBox.TabIndex = CType(resources.GetObject("TxtKey1.TabIndex"), Integer)
        Me.KeyTextBox.Text = resources.GetString("TxtKey1.Text")
        Me.KeyTextBox.TextAlign = CType(resources.GetObject("TxtKey1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.KeyTextBox.Visible = CType(resources.GetObject("TxtKey1.Visible"), Boolean)
        Me.KeyTextBox.WordWrap = CType(resources.GetObject("TxtKey1.WordWrap"), Boolean)
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AccessibleDescription = resources.GetString("lPrenom.AccessibleDescription")
        Me.FirstNameLabel.AccessibleName = resources.GetString("lPrenom.AccessibleName")
        Me.FirstNameLabel.Anchor = CType(resources.GetObject("lPrenom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FirstNameLabel.AutoSize = CType(resources.GetObject("lPrenom.AutoSize"), Boolean)
        Me.FirstNameLabel.Dock = CType(resources.GetObject("lPrenom.Dock"), System.Windows.Forms.DockStyle)
        Me.FirstNameLabel.Enabled = CType(resources.GetObject("lPrenom.Enabled"), Boolean)
        Me.FirstNameLabel.Font = CType(resources.GetObject("lPrenom.Font"), System.Drawing.Font)
        Me.FirstNameLabel.Image = CType(resources.GetObject("lPrenom.Image"), System.Drawing.Image)
        Me.FirstNameLabel.ImageAlign = CType(resources.GetObject("lPrenom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.FirstNameLabel.ImageIndex = CType(resources.GetObject("lPrenom.ImageIndex"), Integer)
        Me.FirstNameLabel.ImeMode = CType(resources.GetObject("lPrenom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FirstNameLabel.Location = CType(resources.GetObject("lPrenom.Location"), System.Drawing.Point)
        Me.FirstNameLabel.Name = "lPrenom"
        Me.FirstNameLabel.RightToLeft = CType(resources.GetObject("lPrenom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FirstNameLabel.Size = CType(resources.GetObject("lPrenom.Size"), System.Drawing.Size)
        Me.FirstNameLabel.TabIndex = CType(resources.GetObject("lPrenom.TabIndex"), Integer)
        Me.FirstNameLabel.Text = resources.GetString("lPrenom.Text")
        Me.FirstNameLabel.TextAlign = CType(resources.GetObject("lPrenom.TextAlign"), System.Drawing.ContentAlignment)
        Me.FirstNameLabel.Visible = CType(resources.GetObject("lPrenom.Visible"), Boolean)
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.AccessibleDescription = resources.GetString("TxtPrenom.AccessibleDescription")
        Me.FirstNameTextBox.AccessibleName = resources.GetString("TxtPrenom.AccessibleName")
        Me.FirstNameTextBox.Anchor = CType(resources.GetObject("TxtPrenom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FirstNameTextBox.AutoSize = CType(resources.GetObject("TxtPrenom.AutoSize"), Boolean)
        Me.FirstNameTextBox.BackgroundImage = CType(resources.GetObject("TxtPrenom.BackgroundImage"), System.Drawing.Image)
        Me.FirstNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstNameTextBox.Dock = CType(resources.GetObject("TxtPrenom.Dock"), System.Windows.Forms.DockStyle)
        Me.FirstNameTextBox.Enabled = CType(resources.GetObject("TxtPrenom.Enabled"), Boolean)
        Me.FirstNameTextBox.Font = CType(resources.GetObject("TxtPrenom.Font"), System.Drawing.Font)
        Me.FirstNameTextBox.ImeMode = CType(resources.GetObject("TxtPrenom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FirstNameTextBox.Location = CType(resources.GetObject("TxtPrenom.Location"), System.Drawing.Point)
        Me.FirstNameTextBox.MaxLength = CType(resources.GetObject("TxtPrenom.MaxLength"), Integer)
        Me.FirstNameTextBox.Multiline = CType(resources.GetObject("TxtPrenom.Multiline"), Boolean)
        Me.FirstNameTextBox.Name = "TxtPrenom"
        Me.FirstNameTextBox.PasswordChar = CType(resources.GetObject("TxtPrenom.PasswordChar"), Char)
        Me.FirstNameTextBox.RightToLeft = CType(resources.GetObject("TxtPrenom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FirstNameTextBox.ScrollBars = CType(resources.GetObject("TxtPrenom.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.FirstNameTextBox.Size = CType(resources.GetObject("TxtPrenom.Size"), System.Drawing.Size)
        Me.FirstNameTextBox.TabIndex = CType(resources.GetObject("TxtPrenom.TabIndex"), Integer)
        Me.FirstNameTextBox.Text = resources.GetString("TxtPrenom.Text")
        Me.FirstNameTextBox.TextAlign = CType(resources.GetObject("TxtPrenom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.FirstNameTextBox.Visible = CType(resources.GetObject("TxtPrenom.Visible"), Boolean)
        Me.FirstNameTextBox.WordWrap = CType(resources.GetObject("TxtPrenom.WordWrap"), Boolean)
        '
        'OkButton
        '
        Me.OkButton.AccessibleDescription = resources.GetString("BtOkEnreg.AccessibleDescription")
        Me.OkButton.AccessibleName = resources.GetString("BtOkEnreg.AccessibleName")
        Me.OkButton.Anchor = CType(resources.GetObject("BtOkEnreg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OkButton.AutoScroll = CType(resources.GetObject("BtOkEnreg.AutoScroll"), Boolean)
        Me.OkButton.AutoScrollMargin = CType(resources.GetObject("BtOkEnreg.AutoScrollMargin"), System.Drawing.Size)
        Me.OkButton.AutoScrollMinSize = CType(resources.GetObject("BtOkEnreg.AutoScrollMinSize"), System.Drawing.Size)
        Me.OkButton.Dock = CType(resources.GetObject("BtOkEnreg.Dock"), System.Windows.Forms.DockStyle)
        Me.OkButton.Enabled = CType(resources.GetObject("BtOkEnreg.Enabled"), Boolean)
        Me.OkButton.Font = CType(resources.GetObject("BtOkEnreg.Font"), System.Drawing.Font)
        Me.OkButton.ImeMode = CType(resources.GetObject("BtOkEnreg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OkButton.Location = CType(resources.GetObject("BtOkEnreg.Location"), System.Drawing.Point)
        Me.OkButton.Name = "BtOkEnreg"
        Me.OkButton.RightToLeft = CType(resources.GetObject("BtOkEnreg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OkButton.Size = CType(resources.GetObject("BtOkEnreg.Size"), System.Drawing.Size)
        Me.OkButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.OkButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.OkButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.OkButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.OkButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.OkButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.OkButton.Style.GradientAngle = 90
        Me.OkButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.OkButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.OkButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.OkButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.OkButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.OkButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.OkButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.OkButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.OkButton.StyleMouseOver.GradientAngle = 90
        Me.OkButton.TabIndex = CType(resources.GetObject("BtOkEnreg.TabIndex"), Integer)
        Me.OkButton.Text = resources.GetString("BtOkEnreg.Text")
        Me.OkButton.Visible = CType(resources.GetObject("BtOkEnreg.Visible"), Boolean)
        '
        'CancelButton
        '
        Me.CancelButton.AccessibleDescription = resources.GetString("BtAnnulEnreg.AccessibleDescription")
        Me.CancelButton.AccessibleName = resources.GetString("BtAnnulEnreg.AccessibleName")
        Me.CancelButton.Anchor = CType(resources.GetObject("BtAnnulEnreg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.AutoScroll = CType(resources.GetObject("BtAnnulEnreg.AutoScroll"), Boolean)
        Me.CancelButton.AutoScrollMargin = CType(resources.GetObject("BtAnnulEnreg.AutoScrollMargin"), System.Drawing.Size)
        Me.CancelButton.AutoScrollMinSize = CType(resources.GetObject("BtAnnulEnreg.AutoScrollMinSize"), System.Drawing.Size)
        Me.CancelButton.Dock = CType(resources.GetObject("BtAnnulEnreg.Dock"), System.Windows.Forms.DockStyle)
        Me.CancelButton.Enabled = CType(resources.GetObject("BtAnnulEnreg.Enabled"), Boolean)
        Me.CancelButton.Font = CType(resources.GetObject("BtAnnulEnreg.Font"), System.Drawing.Font)
        Me.CancelButton.ImeMode = CType(resources.GetObject("BtAnnulEnreg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CancelButton.Location = CType(resources.GetObject("BtAnnulEnreg.Location"), System.Drawing.Point)
        Me.CancelButton.Name = "BtAnnulEnreg"
        Me.CancelButton.RightToLeft = CType(resources.GetObject("BtAnnulEnreg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CancelButton.Size = CType(resources.GetObject("BtAnnulEnreg.Size"), System.Drawing.Size)
        Me.CancelButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CancelButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CancelButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CancelButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.CancelButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.CancelButton.Style.GradientAngle = 90
        Me.CancelButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CancelButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CancelButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CancelButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CancelButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CancelButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CancelButton.StyleMouseOver.GradientAngle = 90
        Me.CancelButton.TabIndex = CType(resources.GetObject("BtAnnulEnreg.TabIndex"), Integer)
        Me.CancelButton.Text = resources.GetString("BtAnnulEnreg.Text")
        Me.CancelButton.Visible = CType(resources.GetObject("BtAnnulEnreg.Visible"), Boolean)
        '
        'NameLabel
        '
        Me.NameLabel.AccessibleDescription = resources.GetString("lNom.AccessibleDescription")
        Me.NameLabel.AccessibleName = resources.GetString("lNom.AccessibleName")
        Me.NameLabel.Anchor = CType(resources.GetObject("lNom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NameLabel.AutoSize = CType(resources.GetObject("lNom.AutoSize"), Boolean)
        Me.NameLabel.Dock = CType(resources.GetObject("lNom.Dock"), System.Windows.Forms.DockStyle)
        Me.NameLabel.Enabled = CType(resources.GetObject("lNom.Enabled"), Boolean)
        Me.NameLabel.Font = CType(resources.GetObject("lNom.Font"), System.Drawing.Font)
        Me.NameLabel.Image = CType(resources.GetObject("lNom.Image"), System.Drawing.Image)
        Me.NameLabel.ImageAlign = CType(resources.GetObject("lNom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.NameLabel.ImageIndex = CType(resources.GetObject("lNom.ImageIndex"), Integer)
        Me.NameLabel.ImeMode = CType(resources.GetObject("lNom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NameLabel.Location = CType(resources.GetObject("lNom.Location"), System.Drawing.Point)
        Me.NameLabel.Name = "lNom"
        Me.NameLabel.RightToLeft = CType(resources.GetObject("lNom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NameLabel.Size = CType(resources.GetObject("lNom.Size"), System.Drawing.Size)
        Me.NameLabel.TabIndex = CType(resources.GetObject("lNom.TabIndex"), Integer)
        Me.NameLabel.Text = resources.GetString("lNom.Text")
        Me.NameLabel.TextAlign = CType(resources.GetObject("lNom.TextAlign"), System.Drawing.ContentAlignment)
        Me.NameLabel.Visible = CType(resources.GetObject("lNom.Visible"), Boolean)
        '
        'NameTextBox
        '
        Me.NameTextBox.AccessibleDescription = resources.GetString("TxtNom.AccessibleDescription")
        Me.NameTextBox.AccessibleName = resources.GetString("TxtNom.AccessibleName")
        Me.NameTextBox.Anchor = CType(resources.GetObject("TxtNom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.AutoSize = CType(resources.GetObject("TxtNom.AutoSize"), Boolean)
        Me.NameTextBox.BackgroundImage = CType(resources.GetObject("TxtNom.BackgroundImage"), System.Drawing.Image)
        Me.NameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTextBox.Dock = CType(resources.GetObject("TxtNom.Dock"), System.Windows.Forms.DockStyle)
        Me.NameTextBox.Enabled = CType(resources.GetObject("TxtNom.Enabled"), Boolean)
        Me.NameTextBox.Font = CType(resources.GetObject("TxtNom.Font"), System.Drawing.Font)
        Me.NameTextBox.ImeMode = CType(resources.GetObject("TxtNom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NameTextBox.Location = CType(resources.GetObject("TxtNom.Location"), System.Drawing.Point)
        Me.NameTextBox.MaxLength = CType(resources.GetObject("TxtNom.MaxLength"), Integer)
        Me.NameTextBox.Multiline = CType(resources.GetObject("TxtNom.Multiline"), Boolean)
        Me.NameTextBox.Name = "TxtNom"
        Me.NameTextBox.PasswordChar = CType(resources.GetObject("TxtNom.PasswordChar"), Char)
        Me.NameTextBox.RightToLeft = CType(resources.GetObject("TxtNom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NameTextBox.ScrollBars = CType(resources.GetObject("TxtNom.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.NameTextBox.Size = CType(resources.GetObject("TxtNom.Size"), System.Drawing.Size)
        Me.NameTextBox.TabIndex = CType(resources.GetObject("TxtNom.TabIndex"), Integer)
        Me.NameTextBox.Text = resources.GetString("TxtNom.Text")
        Me.NameTextBox.TextAlign = CType(resources.GetObject("TxtNom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NameTextBox.Visible = CType(resources.GetObject("TxtNom.Visible"), Boolean)
        Me.NameTextBox.WordWrap = CType(resources.GetObject("TxtNom.WordWrap"), Boolean)
        '
        'StatusBar
        '
        Me.StatusBar.AccessibleDescription = resources.GetString("StatusBarArt.AccessibleDescription")
        Me.StatusBar.AccessibleName = resources.GetString("StatusBarArt.AccessibleName")
        Me.StatusBar.Anchor = CType(resources.GetObject("StatusBarArt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar.AutoScroll = CType(resources.GetObject("StatusBarArt.AutoScroll"), Boolean)
        Me.StatusBar.AutoScrollMargin = CType(resources.GetObject("StatusBarArt.AutoScrollMargin"), System.Drawing.Size)
        Me.StatusBar.AutoScrollMinSize = CType(resources.GetObject("StatusBarArt.AutoScrollMinSize"), System.Drawing.Size)
        Me.StatusBar.Dock = CType(resources.GetObject("StatusBarArt.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar.Enabled = CType(resources.GetObject("StatusBarArt.Enabled"), Boolean)
        Me.StatusBar.Font = CType(resources.GetObject("StatusBarArt.Font"), System.Drawing.Font)
        Me.StatusBar.ImeMode = CType(resources.GetObject("StatusBarArt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar.Location = CType(resources.GetObject("StatusBarArt.Location"), System.Drawing.Point)
        Me.StatusBar.Name = "StatusBarArt"
        Me.StatusBar.RightToLeft = CType(resources.GetObject("StatusBarArt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar.Size = CType(resources.GetObject("StatusBarArt.Size"), System.Drawing.Size)
        Me.StatusBar.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.StatusBar.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StatusBar.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusBar.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.StatusBar.Style.BorderWidth = 0
        Me.StatusBar.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.Style.ForeColor.Color = System.Drawing.Color.White
        Me.StatusBar.Style.GradientAngle = 90
        Me.StatusBar.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.StatusBar.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBar.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBar.TabIndex = CType(resources.GetObject("StatusBarArt.TabIndex"), Integer)
        Me.StatusBar.Text = resources.GetString("StatusBarArt.Text")
        Me.StatusBar.Visible = CType(resources.GetObject("StatusBarArt.Visible"), Boolean)
        '
        'TitlePanel
        '
        Me.TitlePanel.AccessibleDescription = resources.GetString("PanelEx1.AccessibleDescription")
        Me.TitlePanel.AccessibleName = resources.GetString("PanelEx1.AccessibleName")
        Me.TitlePanel.Anchor = CType(resources.GetObject("PanelEx1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TitlePanel.AutoScroll = CType(resources.GetObject("PanelEx1.AutoScroll"), Boolean)
        Me.TitlePanel.AutoScrollMargin = CType(resources.GetObject("PanelEx1.AutoScrollMargin"), System.Drawing.Size)
        Me.TitlePanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TitlePanel.Dock = CType(resources.GetObject("PanelEx1.Dock"), System.Windows.Forms.DockStyle)
        Me.TitlePanel.Enabled = CType(resources.GetObject("PanelEx1.Enabled"), Boolean)
        Me.TitlePanel.Font = CType(resources.GetObject("PanelEx1.Font"), System.Drawing.Font)
        Me.TitlePanel.ImeMode = CType(resources.GetObject("PanelEx1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TitlePanel.Location = CType(resources.GetObject("PanelEx1.Location"), System.Drawing.Point)
        Me.TitlePanel.Name = "PanelEx1"
        Me.TitlePanel.RightToLeft = CType(resources.GetObject("PanelEx1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TitlePanel.Size = CType(resources.GetObject("PanelEx1.Size"), System.Drawing.Size)
        Me.TitlePanel.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.TitlePanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.TitlePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TitlePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.TitlePanel.Style.BorderWidth = 0
        Me.TitlePanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitlePanel.Style.ForeColor.Color = System.Drawing.Color.White
        Me.TitlePanel.Style.GradientAngle = 90
        Me.TitlePanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.TitlePanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.TitlePanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.TitlePanel.TabIndex = CType(resources.GetObject("PanelEx1.TabIndex"), Integer)
        Me.TitlePanel.Text = resources.GetString("PanelEx1.Text")
        Me.TitlePanel.Visible = CType(resources.GetObject("PanelEx1.Visible"), Boolean)
        '
        'RegisterForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.TitlePanel)
        Me.Controls.Add(Me.FormPanel)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "fRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.FormPanel.ResumeLayout(False)
        Me.MessagePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
