Partial Class MessageBoxForm
    Inherits System.Windows.Forms.Form

	Friend WithEvents PrimaryButton As DevComponents.DotNetBar.PanelEx
	Friend WithEvents IconBox As System.Windows.Forms.PictureBox
	Friend WithEvents StatusPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TertiaryButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SecondaryButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ArtSplitter As System.Windows.Forms.Splitter
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ResponseBox As System.Windows.Forms.TextBox

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MessageBoxForm))
		Me.ButtonPanel = New DevComponents.DotNetBar.PanelEx
		Me.IconBox = New System.Windows.Forms.PictureBox
		Me.ResponseBox = New System.Windows.Forms.TextBox
		Me.MessageLabel = New System.Windows.Forms.Label
		Me.StatusPanel = New DevComponents.DotNetBar.PanelEx
		Me.PrimaryButton = New DevComponents.DotNetBar.PanelEx
		Me.ArtSplitter = New System.Windows.Forms.Splitter
		Me.SecondaryButton = New DevComponents.DotNetBar.PanelEx
		Me.TertiaryButton = New DevComponents.DotNetBar.PanelEx
		Me.ButtonPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'ButtonPanel
		'
		Me.ButtonPanel.AccessibleDescription = resources.GetString("PanelEx1.AccessibleDescription")
		Me.ButtonPanel.AccessibleName = resources.GetString("PanelEx1.AccessibleName")
		Me.ButtonPanel.Anchor = CType(resources.GetObject("PanelEx1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ButtonPanel.AutoScroll = CType(resources.GetObject("PanelEx1.AutoScroll"), Boolean)
		Me.ButtonPanel.AutoScrollMargin = CType(resources.GetObject("PanelEx1.AutoScrollMargin"), System.Drawing.Size)
		Me.ButtonPanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx1.AutoScrollMinSize"), System.Drawing.Size)
		Me.ButtonPanel.Controls.Add(Me.IconBox)
		Me.ButtonPanel.Controls.Add(Me.ResponseBox)
		Me.ButtonPanel.Controls.Add(Me.MessageLabel)
		Me.ButtonPanel.Controls.Add(Me.StatusPanel)
		Me.ButtonPanel.Controls.Add(Me.PrimaryButton)
		Me.ButtonPanel.Controls.Add(Me.ArtSplitter)
		Me.ButtonPanel.Controls.Add(Me.SecondaryButton)
		Me.ButtonPanel.Controls.Add(Me.TertiaryButton)
		Me.ButtonPanel.Dock = CType(resources.GetObject("PanelEx1.Dock"), System.Windows.Forms.DockStyle)
		Me.ButtonPanel.Enabled = CType(resources.GetObject("PanelEx1.Enabled"), Boolean)
		Me.ButtonPanel.Font = CType(resources.GetObject("PanelEx1.Font"), System.Drawing.Font)
		Me.ButtonPanel.ImeMode = CType(resources.GetObject("PanelEx1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ButtonPanel.Location = CType(resources.GetObject("PanelEx1.Location"), System.Drawing.Point)
		Me.ButtonPanel.Name = "PanelEx1"
		Me.ButtonPanel.RightToLeft = CType(resources.GetObject("PanelEx1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ButtonPanel.Size = CType(resources.GetObject("PanelEx1.Size"), System.Drawing.Size)
		Me.ButtonPanel.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.ButtonPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
		Me.ButtonPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.ButtonPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
		Me.ButtonPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
		Me.ButtonPanel.Style.GradientAngle = 90
		Me.ButtonPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
		Me.ButtonPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
		Me.ButtonPanel.TabIndex = CType(resources.GetObject("PanelEx1.TabIndex"), Integer)
		Me.ButtonPanel.Text = resources.GetString("PanelEx1.Text")
		Me.ButtonPanel.Visible = CType(resources.GetObject("PanelEx1.Visible"), Boolean)
		'
		'IconBox
		'
		Me.IconBox.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
		Me.IconBox.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
		Me.IconBox.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.IconBox.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
		Me.IconBox.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
		Me.IconBox.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
		Me.IconBox.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
		Me.IconBox.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.IconBox.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.IconBox.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
		Me.IconBox.Name = "PictureBox1"
		Me.IconBox.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.IconBox.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
		Me.IconBox.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
		Me.IconBox.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
		Me.IconBox.TabStop = False
		Me.IconBox.Text = resources.GetString("PictureBox1.Text")
		Me.IconBox.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
		'
		'ResponseBox
		'
		Me.ResponseBox.AcceptsTab = True
		Me.ResponseBox.AccessibleDescription = resources.GetString("txtReponse.AccessibleDescription")
		Me.ResponseBox.AccessibleName = resources.GetString("txtReponse.AccessibleName")
		Me.ResponseBox.Anchor = CType(resources.GetObject("txtReponse.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ResponseBox.AutoSize = CType(resources.GetObject("txtReponse.AutoSize"), Boolean)
		Me.ResponseBox.BackgroundImage = CType(resources.GetObject("txtReponse.BackgroundImage"), System.Drawing.Image)
		Me.ResponseBox.CausesValidation = False
		Me.ResponseBox.Dock = CType(resources.GetObject("txtReponse.Dock"), System.Windows.Forms.DockStyle)
		Me.ResponseBox.Enabled = CType(resources.GetObject("txtReponse.Enabled"), Boolean)
		Me.ResponseBox.Font = CType(resources.GetObject("txtReponse.Font"), System.Drawing.Font)
		Me.ResponseBox.ImeMode = CType(resources.GetObject("txtReponse.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ResponseBox.Location = CType(resources.GetObject("txtReponse.Location"), System.Drawing.Point)
		Me.ResponseBox.MaxLength = CType(resources.GetObject("txtReponse.MaxLength"), Integer)
		Me.ResponseBox.Multiline = CType(resources.GetObject("txtReponse.Multiline"), Boolean)
		Me.ResponseBox.Name = "txtReponse"
		Me.ResponseBox.PasswordChar = CType(resources.GetObject("txtReponse.PasswordChar"), Char)
		Me.ResponseBox.RightToLeft = CType(resources.GetObject("txtReponse.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ResponseBox.ScrollBars = CType(resources.GetObject("txtReponse.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.ResponseBox.Size = CType(resources.GetObject("txtReponse.Size"), System.Drawing.Size)
		Me.ResponseBox.TabIndex = CType(resources.GetObject("txtReponse.TabIndex"), Integer)
		Me.ResponseBox.Text = resources.GetString("txtReponse.Text")
		Me.ResponseBox.TextAlign = CType(resources.GetObject("txtReponse.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ResponseBox.Visible = CType(resources.GetObject("txtReponse.Visible"), Boolean)
		Me.ResponseBox.WordWrap = CType(resources.GetObject("txtReponse.WordWrap"), Boolean)
		'
		'MessageLabel
		'
		Me.MessageLabel.AccessibleDescription = resources.GetString("Msg.AccessibleDescription")
		Me.MessageLabel.AccessibleName = resources.GetString("Msg.AccessibleName")
		Me.MessageLabel.Anchor = CType(resources.GetObject("Msg.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.MessageLabel.AutoSize = CType(resources.GetObject("Msg.AutoSize"), Boolean)
		Me.MessageLabel.Dock = CType(resources.GetObject("Msg.Dock"), System.Windows.Forms.DockStyle)
		Me.MessageLabel.Enabled = CType(resources.GetObject("Msg.Enabled"), Boolean)
		Me.MessageLabel.Font = CType(resources.GetObject("Msg.Font"), System.Drawing.Font)
		Me.MessageLabel.Image = CType(resources.GetObject("Msg.Image"), System.Drawing.Image)
		Me.MessageLabel.ImageAlign = CType(resources.GetObject("Msg.ImageAlign"), System.Drawing.ContentAlignment)
		Me.MessageLabel.ImageIndex = CType(resources.GetObject("Msg.ImageIndex"), Integer)
		Me.MessageLabel.ImeMode = CType(resources.GetObject("Msg.ImeMode"), System.Windows.Forms.ImeMode)
		Me.MessageLabel.Location = CType(resources.GetObject("Msg.Location"), System.Drawing.Point)
		Me.MessageLabel.Name = "Msg"
		Me.MessageLabel.RightToLeft = CType(resources.GetObject("Msg.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.MessageLabel.Size = CType(resources.GetObject("Msg.Size"), System.Drawing.Size)
		Me.MessageLabel.TabIndex = CType(resources.GetObject("Msg.TabIndex"), Integer)
		Me.MessageLabel.Text = resources.GetString("Msg.Text")
		Me.MessageLabel.TextAlign = CType(resources.GetObject("Msg.TextAlign"), System.Drawing.ContentAlignment)
		Me.MessageLabel.Visible = CType(resources.GetObject("Msg.Visible"), Boolean)
		'
		'StatusPanel
		'
		Me.StatusPanel.AccessibleDescription = resources.GetString("StatusBar.AccessibleDescription")
		Me.StatusPanel.AccessibleName = resources.GetString("StatusBar.AccessibleName")
		Me.StatusPanel.Anchor = CType(resources.GetObject("StatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.StatusPanel.AutoScroll = CType(resources.GetObject("StatusBar.AutoScroll"), Boolean)
		Me.StatusPanel.AutoScrollMargin = CType(resources.GetObject("StatusBar.AutoScrollMargin"), System.Drawing.Size)
		Me.StatusPanel.AutoScrollMinSize = CType(resources.GetObject("StatusBar.AutoScrollMinSize"), System.Drawing.Size)
		Me.StatusPanel.Dock = CType(resources.GetObject("StatusBar.Dock"), System.Windows.Forms.DockStyle)
		Me.StatusPanel.Enabled = CType(resources.GetObject("StatusBar.Enabled"), Boolean)
		Me.StatusPanel.Font = CType(resources.GetObject("StatusBar.Font"), System.Drawing.Font)
		Me.StatusPanel.ImeMode = CType(resources.GetObject("StatusBar.ImeMode"), System.Windows.Forms.ImeMode)
		Me.StatusPanel.Location = CType(resources.GetObject("StatusBar.Location"), System.Drawing.Point)
		Me.StatusPanel.Name = "StatusBar"
		Me.StatusPanel.RightToLeft = CType(resources.GetObject("StatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.StatusPanel.Size = CType(resources.GetObject("StatusBar.Size"), System.Drawing.Size)
		Me.StatusPanel.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
		Me.StatusPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.StatusPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.StatusPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
		Me.StatusPanel.Style.BorderWidth = 0
		Me.StatusPanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusPanel.Style.ForeColor.Color = System.Drawing.Color.White
		Me.StatusPanel.Style.GradientAngle = 90
		Me.StatusPanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
		Me.StatusPanel.Style.MarginLeft = 10
		Me.StatusPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
		Me.StatusPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
		Me.StatusPanel.TabIndex = CType(resources.GetObject("StatusBar.TabIndex"), Integer)
		Me.StatusPanel.Text = resources.GetString("StatusBar.Text")
		Me.StatusPanel.Visible = CType(resources.GetObject("StatusBar.Visible"), Boolean)
		'
		'PrimaryButton
		'
		Me.PrimaryButton.AccessibleDescription = resources.GetString("bt2.AccessibleDescription")
		Me.PrimaryButton.AccessibleName = resources.GetString("bt2.AccessibleName")
		Me.PrimaryButton.Anchor = CType(resources.GetObject("bt2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.PrimaryButton.AutoScroll = CType(resources.GetObject("bt2.AutoScroll"), Boolean)
		Me.PrimaryButton.AutoScrollMargin = CType(resources.GetObject("bt2.AutoScrollMargin"), System.Drawing.Size)
		Me.PrimaryButton.AutoScrollMinSize = CType(resources.GetObject("bt2.AutoScrollMinSize"), System.Drawing.Size)
		Me.PrimaryButton.Dock = CType(resources.GetObject("bt2.Dock"), System.Windows.Forms.DockStyle)
		Me.PrimaryButton.Enabled = CType(resources.GetObject("bt2.Enabled"), Boolean)
		Me.PrimaryButton.Font = CType(resources.GetObject("bt2.Font"), System.Drawing.Font)
		Me.PrimaryButton.ImeMode = CType(resources.GetObject("bt2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.PrimaryButton.Location = CType(resources.GetObject("bt2.Location"), System.Drawing.Point)
		Me.PrimaryButton.Name = "bt2"
		Me.PrimaryButton.RightToLeft = CType(resources.GetObject("bt2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.PrimaryButton.Size = CType(resources.GetObject("bt2.Size"), System.Drawing.Size)
		Me.PrimaryButton.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.PrimaryButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
		Me.PrimaryButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.PrimaryButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.PrimaryButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
		Me.PrimaryButton.Style.ForeColor.Color = System.Drawing.Color.Black
		Me.PrimaryButton.Style.GradientAngle = 90
		Me.PrimaryButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
		Me.PrimaryButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
		Me.PrimaryButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
		Me.PrimaryButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
		Me.PrimaryButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
		Me.PrimaryButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
		Me.PrimaryButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.PrimaryButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
		Me.PrimaryButton.StyleMouseOver.GradientAngle = 90
		Me.PrimaryButton.TabIndex = CType(resources.GetObject("bt2.TabIndex"), Integer)
		Me.PrimaryButton.Text = resources.GetString("bt2.Text")
		Me.PrimaryButton.Visible = CType(resources.GetObject("bt2.Visible"), Boolean)
		'
		'ArtSplitter
		'
		Me.ArtSplitter.AccessibleDescription = resources.GetString("SplitterArt.AccessibleDescription")
		Me.ArtSplitter.AccessibleName = resources.GetString("SplitterArt.AccessibleName")
		Me.ArtSplitter.Anchor = CType(resources.GetObject("SplitterArt.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ArtSplitter.BackgroundImage = CType(resources.GetObject("SplitterArt.BackgroundImage"), System.Drawing.Image)
		Me.ArtSplitter.Cursor = System.Windows.Forms.Cursors.Default
		Me.ArtSplitter.Dock = CType(resources.GetObject("SplitterArt.Dock"), System.Windows.Forms.DockStyle)
		Me.ArtSplitter.Enabled = CType(resources.GetObject("SplitterArt.Enabled"), Boolean)
		Me.ArtSplitter.Font = CType(resources.GetObject("SplitterArt.Font"), System.Drawing.Font)
		Me.ArtSplitter.ImeMode = CType(resources.GetObject("SplitterArt.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ArtSplitter.Location = CType(resources.GetObject("SplitterArt.Location"), System.Drawing.Point)
		Me.ArtSplitter.MinExtra = CType(resources.GetObject("SplitterArt.MinExtra"), Integer)
		Me.ArtSplitter.MinSize = CType(resources.GetObject("SplitterArt.MinSize"), Integer)
		Me.ArtSplitter.Name = "SplitterArt"
		Me.ArtSplitter.RightToLeft = CType(resources.GetObject("SplitterArt.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ArtSplitter.Size = CType(resources.GetObject("SplitterArt.Size"), System.Drawing.Size)
		Me.ArtSplitter.TabIndex = CType(resources.GetObject("SplitterArt.TabIndex"), Integer)
		Me.ArtSplitter.TabStop = False
		Me.ArtSplitter.Visible = CType(resources.GetObject("SplitterArt.Visible"), Boolean)
		'
		'SecondaryButton
		'
		Me.SecondaryButton.AccessibleDescription = resources.GetString("bt3.AccessibleDescription")
		Me.SecondaryButton.AccessibleName = resources.GetString("bt3.AccessibleName")
		Me.SecondaryButton.Anchor = CType(resources.GetObject("bt3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.SecondaryButton.AutoScroll = CType(resources.GetObject("bt3.AutoScroll"), Boolean)
		Me.SecondaryButton.AutoScrollMargin = CType(resources.GetObject("bt3.AutoScrollMargin"), System.Drawing.Size)
		Me.SecondaryButton.AutoScrollMinSize = CType(resources.GetObject("bt3.AutoScrollMinSize"), System.Drawing.Size)
		Me.SecondaryButton.Dock = CType(resources.GetObject("bt3.Dock"), System.Windows.Forms.DockStyle)
		Me.SecondaryButton.Enabled = CType(resources.GetObject("bt3.Enabled"), Boolean)
		Me.SecondaryButton.Font = CType(resources.GetObject("bt3.Font"), System.Drawing.Font)
		Me.SecondaryButton.ImeMode = CType(resources.GetObject("bt3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.SecondaryButton.Location = CType(resources.GetObject("bt3.Location"), System.Drawing.Point)
		Me.SecondaryButton.Name = "bt3"
		Me.SecondaryButton.RightToLeft = CType(resources.GetObject("bt3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.SecondaryButton.Size = CType(resources.GetObject("bt3.Size"), System.Drawing.Size)
		Me.SecondaryButton.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.SecondaryButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
		Me.SecondaryButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.SecondaryButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.SecondaryButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
		Me.SecondaryButton.Style.ForeColor.Color = System.Drawing.Color.Black
		Me.SecondaryButton.Style.GradientAngle = 90
		Me.SecondaryButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
		Me.SecondaryButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
		Me.SecondaryButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
		Me.SecondaryButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
		Me.SecondaryButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
		Me.SecondaryButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
		Me.SecondaryButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.SecondaryButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
		Me.SecondaryButton.StyleMouseOver.GradientAngle = 90
		Me.SecondaryButton.TabIndex = CType(resources.GetObject("bt3.TabIndex"), Integer)
		Me.SecondaryButton.Text = resources.GetString("bt3.Text")
		Me.SecondaryButton.Visible = CType(resources.GetObject("bt3.Visible"), Boolean)
		'
		'TertiaryButton
		'
		Me.TertiaryButton.AccessibleDescription = resources.GetString("bt1.AccessibleDescription")
		Me.TertiaryButton.AccessibleName = resources.GetString("bt1.AccessibleName")
		Me.TertiaryButton.Anchor = CType(resources.GetObject("bt1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TertiaryButton.AutoScroll = CType(resources.GetObject("bt1.AutoScroll"), Boolean)
		Me.TertiaryButton.AutoScrollMargin = CType(resources.GetObject("bt1.AutoScrollMargin"), System.Drawing.Size)
		Me.TertiaryButton.AutoScrollMinSize = CType(resources.GetObject("bt1.AutoScrollMinSize"), System.Drawing.Size)
		Me.TertiaryButton.Dock = CType(resources.GetObject("bt1.Dock"), System.Windows.Forms.DockStyle)
		Me.TertiaryButton.Enabled = CType(resources.GetObject("bt1.Enabled"), Boolean)
		Me.TertiaryButton.Font = CType(resources.GetObject("bt1.Font"), System.Drawing.Font)
		Me.TertiaryButton.ImeMode = CType(resources.GetObject("bt1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TertiaryButton.Location = CType(resources.GetObject("bt1.Location"), System.Drawing.Point)
		Me.TertiaryButton.Name = "bt1"
		Me.TertiaryButton.RightToLeft = CType(resources.GetObject("bt1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TertiaryButton.Size = CType(resources.GetObject("bt1.Size"), System.Drawing.Size)
		Me.TertiaryButton.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.TertiaryButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
		Me.TertiaryButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.TertiaryButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.TertiaryButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
		Me.TertiaryButton.Style.ForeColor.Color = System.Drawing.Color.Black
		Me.TertiaryButton.Style.GradientAngle = 90
		Me.TertiaryButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
		Me.TertiaryButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
		Me.TertiaryButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
		Me.TertiaryButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
		Me.TertiaryButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
		Me.TertiaryButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
		Me.TertiaryButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
		Me.TertiaryButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
		Me.TertiaryButton.StyleMouseOver.GradientAngle = 90
		Me.TertiaryButton.TabIndex = CType(resources.GetObject("bt1.TabIndex"), Integer)
		Me.TertiaryButton.Text = resources.GetString("bt1.Text")
		Me.TertiaryButton.Visible = CType(resources.GetObject("bt1.Visible"), Boolean)
		'
		'MessageBoxForm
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
		Me.Controls.Add(Me.ButtonPanel)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "fMessBox"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.ButtonPanel.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
