Partial Class PrintForm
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
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StatusBarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Splitter As System.Windows.Forms.Splitter
    Friend WithEvents CancelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OkPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ListPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StoreRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StoreList As System.Windows.Forms.ListBox
    Friend WithEvents AlphaRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Document As System.Drawing.Printing.PrintDocument
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintForm))
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx
        Me.ListPanel = New DevComponents.DotNetBar.PanelEx
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.StoreRadio = New System.Windows.Forms.RadioButton
        Me.StoreList = New System.Windows.Forms.ListBox
        Me.AlphaRadio = New System.Windows.Forms.RadioButton
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
        Me.CancelPanel = New DevComponents.DotNetBar.PanelEx
        Me.Splitter = New System.Windows.Forms.Splitter
        Me.OkPanel = New DevComponents.DotNetBar.PanelEx
        Me.PreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.Document = New System.Drawing.Printing.PrintDocument
        Me.MainPanel.SuspendLayout()
        Me.ListPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.AccessibleDescription = resources.GetString("PanelEx1.AccessibleDescription")
        Me.MainPanel.AccessibleName = resources.GetString("PanelEx1.AccessibleName")
        Me.MainPanel.Anchor = CType(resources.GetObject("PanelEx1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.AutoScroll = CType(resources.GetObject("PanelEx1.AutoScroll"), Boolean)
        Me.MainPanel.AutoScrollMargin = CType(resources.GetObject("PanelEx1.AutoScrollMargin"), System.Drawing.Size)
        Me.MainPanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx1.AutoScrollMinSize"), System.Drawing.Size)
        Me.MainPanel.Controls.Add(Me.ListPanel)
        Me.MainPanel.Controls.Add(Me.StatusBarPanel)
        Me.MainPanel.Controls.Add(Me.CancelPanel)
        Me.MainPanel.Controls.Add(Me.Splitter)
        Me.MainPanel.Controls.Add(Me.OkPanel)
        Me.MainPanel.Dock = CType(resources.GetObject("PanelEx1.Dock"), System.Windows.Forms.DockStyle)
        Me.MainPanel.Enabled = CType(resources.GetObject("PanelEx1.Enabled"), Boolean)
        Me.MainPanel.Font = CType(resources.GetObject("PanelEx1.Font"), System.Drawing.Font)
        Me.MainPanel.ImeMode = CType(resources.GetObject("PanelEx1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MainPanel.Location = CType(resources.GetObject("PanelEx1.Location"), System.Drawing.Point)
        Me.MainPanel.Name = "PanelEx1"
        Me.MainPanel.RightToLeft = CType(resources.GetObject("PanelEx1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MainPanel.Size = CType(resources.GetObject("PanelEx1.Size"), System.Drawing.Size)
        Me.MainPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MainPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.MainPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.MainPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.MainPanel.Style.GradientAngle = 90
        Me.MainPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.MainPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.MainPanel.TabIndex = CType(resources.GetObject("PanelEx1.TabIndex"), Integer)
        Me.MainPanel.Text = resources.GetString("PanelEx1.Text")
        Me.MainPanel.Visible = CType(resources.GetObject("PanelEx1.Visible"), Boolean)
        '
        'ListPanel
        '
        Me.ListPanel.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.ListPanel.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.ListPanel.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListPanel.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.ListPanel.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.ListPanel.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.ListPanel.Controls.Add(Me.LogoPictureBox)
        Me.ListPanel.Controls.Add(Me.StoreRadio)
        Me.ListPanel.Controls.Add(Me.StoreList)
        Me.ListPanel.Controls.Add(Me.AlphaRadio)
        Me.ListPanel.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.ListPanel.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.ListPanel.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.ListPanel.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListPanel.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.ListPanel.Name = "Panel1"
        Me.ListPanel.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListPanel.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.ListPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ListPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ListPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ListPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ListPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ListPanel.Style.GradientAngle = 90
        Me.ListPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.ListPanel.Text = resources.GetString("Panel1.Text")
        Me.ListPanel.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.LogoPictureBox.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.LogoPictureBox.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LogoPictureBox.BackColor = System.Drawing.SystemColors.Control
        Me.LogoPictureBox.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.LogoPictureBox.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.LogoPictureBox.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.LogoPictureBox.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.LogoPictureBox.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.LogoPictureBox.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LogoPictureBox.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.LogoPictureBox.Name = "PictureBox1"
        Me.LogoPictureBox.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LogoPictureBox.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.LogoPictureBox.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.LogoPictureBox.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.LogoPictureBox.TabStop = False
        Me.LogoPictureBox.Text = resources.GetString("PictureBox1.Text")
        Me.LogoPictureBox.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'StoreRadio
        '
        Me.StoreRadio.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.StoreRadio.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.StoreRadio.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StoreRadio.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.StoreRadio.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.StoreRadio.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.StoreRadio.Checked = True
        Me.StoreRadio.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.StoreRadio.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.StoreRadio.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.StoreRadio.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.StoreRadio.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.StoreRadio.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.StoreRadio.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.StoreRadio.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StoreRadio.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.StoreRadio.Name = "RadioButton1"
        Me.StoreRadio.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StoreRadio.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.StoreRadio.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.StoreRadio.TabStop = True
        Me.StoreRadio.Text = resources.GetString("RadioButton1.Text")
        Me.StoreRadio.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.StoreRadio.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'StoreList
        '
        Me.StoreList.AccessibleDescription = resources.GetString("lbMagasins.AccessibleDescription")
        Me.StoreList.AccessibleName = resources.GetString("lbMagasins.AccessibleName")
        Me.StoreList.Anchor = CType(resources.GetObject("lbMagasins.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StoreList.BackgroundImage = CType(resources.GetObject("lbMagasins.BackgroundImage"), System.Drawing.Image)
        Me.StoreList.ColumnWidth = CType(resources.GetObject("lbMagasins.ColumnWidth"), Integer)
        Me.StoreList.Dock = CType(resources.GetObject("lbMagasins.Dock"), System.Windows.Forms.DockStyle)
        Me.StoreList.Enabled = CType(resources.GetObject("lbMagasins.Enabled"), Boolean)
        Me.StoreList.Font = CType(resources.GetObject("lbMagasins.Font"), System.Drawing.Font)
        Me.StoreList.HorizontalExtent = CType(resources.GetObject("lbMagasins.HorizontalExtent"), Integer)
        Me.StoreList.HorizontalScrollbar = CType(resources.GetObject("lbMagasins.HorizontalScrollbar"), Boolean)
        Me.StoreList.ImeMode = CType(resources.GetObject("lbMagasins.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StoreList.IntegralHeight = CType(resources.GetObject("lbMagasins.IntegralHeight"), Boolean)
        Me.StoreList.ItemHeight = CType(resources.GetObject("lbMagasins.ItemHeight"), Integer)
        Me.StoreList.Location = CType(resources.GetObject("lbMagasins.Location"), System.Drawing.Point)
        Me.StoreList.Name = "lbMagasins"
        Me.StoreList.RightToLeft = CType(resources.GetObject("lbMagasins.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StoreList.ScrollAlwaysVisible = CType(resources.GetObject("lbMagasins.ScrollAlwaysVisible"), Boolean)
        Me.StoreList.Size = CType(resources.GetObject("lbMagasins.Size"), System.Drawing.Size)
        Me.StoreList.Sorted = True
        Me.StoreList.TabIndex = CType(resources.GetObject("lbMagasins.TabIndex"), Integer)
        Me.StoreList.Visible = CType(resources.GetObject("lbMagasins.Visible"), Boolean)
        '
        'AlphaRadio
        '
        Me.AlphaRadio.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.AlphaRadio.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.AlphaRadio.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AlphaRadio.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.AlphaRadio.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.AlphaRadio.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.AlphaRadio.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.AlphaRadio.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.AlphaRadio.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AlphaRadio.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.AlphaRadio.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.AlphaRadio.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AlphaRadio.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.AlphaRadio.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AlphaRadio.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.AlphaRadio.Name = "RadioButton2"
        Me.AlphaRadio.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AlphaRadio.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.AlphaRadio.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.AlphaRadio.Text = resources.GetString("RadioButton2.Text")
        Me.AlphaRadio.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.AlphaRadio.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'StatusBarPanel
        '
        Me.StatusBarPanel.AccessibleDescription = resources.GetString("StatusBarArt.AccessibleDescription")
        Me.StatusBarPanel.AccessibleName = resources.GetString("StatusBarArt.AccessibleName")
        Me.StatusBarPanel.Anchor = CType(resources.GetObject("StatusBarArt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBarPanel.AutoScroll = CType(resources.GetObject("StatusBarArt.AutoScroll"), Boolean)
        Me.StatusBarPanel.AutoScrollMargin = CType(resources.GetObject("StatusBarArt.AutoScrollMargin"), System.Drawing.Size)
        Me.StatusBarPanel.AutoScrollMinSize = CType(resources.GetObject("StatusBarArt.AutoScrollMinSize"), System.Drawing.Size)
        Me.StatusBarPanel.Dock = CType(resources.GetObject("StatusBarArt.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBarPanel.Enabled = CType(resources.GetObject("StatusBarArt.Enabled"), Boolean)
        Me.StatusBarPanel.Font = CType(resources.GetObject("StatusBarArt.Font"), System.Drawing.Font)
        Me.StatusBarPanel.ImeMode = CType(resources.GetObject("StatusBarArt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBarPanel.Location = CType(resources.GetObject("StatusBarArt.Location"), System.Drawing.Point)
        Me.StatusBarPanel.Name = "StatusBarArt"
        Me.StatusBarPanel.RightToLeft = CType(resources.GetObject("StatusBarArt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBarPanel.Size = CType(resources.GetObject("StatusBarArt.Size"), System.Drawing.Size)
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
        Me.StatusBarPanel.TabIndex = CType(resources.GetObject("StatusBarArt.TabIndex"), Integer)
        Me.StatusBarPanel.Text = resources.GetString("StatusBarArt.Text")
        Me.StatusBarPanel.Visible = CType(resources.GetObject("StatusBarArt.Visible"), Boolean)
        '
        'CancelPanel
        '
        Me.CancelPanel.AccessibleDescription = resources.GetString("btAnnule.AccessibleDescription")
        Me.CancelPanel.AccessibleName = resources.GetString("btAnnule.AccessibleName")
        Me.CancelPanel.Anchor = CType(resources.GetObject("btAnnule.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CancelPanel.AutoScroll = CType(resources.GetObject("btAnnule.AutoScroll"), Boolean)
        Me.CancelPanel.AutoScrollMargin = CType(resources.GetObject("btAnnule.AutoScrollMargin"), System.Drawing.Size)
        Me.CancelPanel.AutoScrollMinSize = CType(resources.GetObject("btAnnule.AutoScrollMinSize"), System.Drawing.Size)
        Me.CancelPanel.Dock = CType(resources.GetObject("btAnnule.Dock"), System.Windows.Forms.DockStyle)
        Me.CancelPanel.Enabled = CType(resources.GetObject("btAnnule.Enabled"), Boolean)
        Me.CancelPanel.Font = CType(resources.GetObject("btAnnule.Font"), System.Drawing.Font)
        Me.CancelPanel.ImeMode = CType(resources.GetObject("btAnnule.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CancelPanel.Location = CType(resources.GetObject("btAnnule.Location"), System.Drawing.Point)
        Me.CancelPanel.Name = "btAnnule"
        Me.CancelPanel.RightToLeft = CType(resources.GetObject("btAnnule.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CancelPanel.Size = CType(resources.GetObject("btAnnule.Size"), System.Drawing.Size)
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
        Me.CancelPanel.TabIndex = CType(resources.GetObject("btAnnule.TabIndex"), Integer)
        Me.CancelPanel.Text = resources.GetString("btAnnule.Text")
        Me.CancelPanel.Visible = CType(resources.GetObject("btAnnule.Visible"), Boolean)
        '
        'Splitter
        '
        Me.Splitter.AccessibleDescription = resources.GetString("SplitterArt.AccessibleDescription")
        Me.Splitter.AccessibleName = resources.GetString("SplitterArt.AccessibleName")
        Me.Splitter.Anchor = CType(resources.GetObject("SplitterArt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Splitter.BackgroundImage = CType(resources.GetObject("SplitterArt.BackgroundImage"), System.Drawing.Image)
        Me.Splitter.Cursor = System.Windows.Forms.Cursors.Default
        Me.Splitter.Dock = CType(resources.GetObject("SplitterArt.Dock"), System.Windows.Forms.DockStyle)
        Me.Splitter.Enabled = CType(resources.GetObject("SplitterArt.Enabled"), Boolean)
        Me.Splitter.Font = CType(resources.GetObject("SplitterArt.Font"), System.Drawing.Font)
        Me.Splitter.ImeMode = CType(resources.GetObject("SplitterArt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Splitter.Location = CType(resources.GetObject("SplitterArt.Location"), System.Drawing.Point)
        Me.Splitter.MinExtra = CType(resources.GetObject("SplitterArt.MinExtra"), Integer)
        Me.Splitter.MinSize = CType(resources.GetObject("SplitterArt.MinSize"), Integer)
        Me.Splitter.Name = "SplitterArt"
        Me.Splitter.RightToLeft = CType(resources.GetObject("SplitterArt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Splitter.Size = CType(resources.GetObject("SplitterArt.Size"), System.Drawing.Size)
        Me.Splitter.TabIndex = CType(resources.GetObject("SplitterArt.TabIndex"), Integer)
        Me.Splitter.TabStop = False
        Me.Splitter.Visible = CType(resources.GetObject("SplitterArt.Visible"), Boolean)
        '
        'OkPanel
        '
        Me.OkPanel.AccessibleDescription = resources.GetString("btOK.AccessibleDescription")
        Me.OkPanel.AccessibleName = resources.GetString("btOK.AccessibleName")
        Me.OkPanel.Anchor = CType(resources.GetObject("btOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OkPanel.AutoScroll = CType(resources.GetObject("btOK.AutoScroll"), Boolean)
        Me.OkPanel.AutoScrollMargin = CType(resources.GetObject("btOK.AutoScrollMargin"), System.Drawing.Size)
        Me.OkPanel.AutoScrollMinSize = CType(resources.GetObject("btOK.AutoScrollMinSize"), System.Drawing.Size)
        Me.OkPanel.Dock = CType(resources.GetObject("btOK.Dock"), System.Windows.Forms.DockStyle)
        Me.OkPanel.Enabled = CType(resources.GetObject("btOK.Enabled"), Boolean)
        Me.OkPanel.Font = CType(resources.GetObject("btOK.Font"), System.Drawing.Font)
        Me.OkPanel.ImeMode = CType(resources.GetObject("btOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OkPanel.Location = CType(resources.GetObject("btOK.Location"), System.Drawing.Point)
        Me.OkPanel.Name = "btOK"
        Me.OkPanel.RightToLeft = CType(resources.GetObject("btOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OkPanel.Size = CType(resources.GetObject("btOK.Size"), System.Drawing.Size)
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
        Me.OkPanel.TabIndex = CType(resources.GetObject("btOK.TabIndex"), Integer)
        Me.OkPanel.Text = resources.GetString("btOK.Text")
        Me.OkPanel.Visible = CType(resources.GetObject("btOK.Visible"), Boolean)
        '
        'PreviewDialog
        '
        Me.PreviewDialog.AccessibleDescription = resources.GetString("PrintPreviewDialog1.AccessibleDescription")
        Me.PreviewDialog.AccessibleName = resources.GetString("PrintPreviewDialog1.AccessibleName")
        Me.PreviewDialog.Anchor = CType(resources.GetObject("PrintPreviewDialog1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PreviewDialog.AutoScaleBaseSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScaleBaseSize"), System.Drawing.Size)
        Me.PreviewDialog.AutoScroll = CType(resources.GetObject("PrintPreviewDialog1.AutoScroll"), Boolean)
        Me.PreviewDialog.AutoScrollMargin = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMargin"), System.Drawing.Size)
        Me.PreviewDialog.AutoScrollMinSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMinSize"), System.Drawing.Size)
        Me.PreviewDialog.BackgroundImage = CType(resources.GetObject("PrintPreviewDialog1.BackgroundImage"), System.Drawing.Image)
        Me.PreviewDialog.ClientSize = CType(resources.GetObject("PrintPreviewDialog1.ClientSize"), System.Drawing.Size)
        Me.PreviewDialog.Dock = CType(resources.GetObject("PrintPreviewDialog1.Dock"), System.Windows.Forms.DockStyle)
        Me.PreviewDialog.Enabled = CType(resources.GetObject("PrintPreviewDialog1.Enabled"), Boolean)
        Me.PreviewDialog.Font = CType(resources.GetObject("PrintPreviewDialog1.Font"), System.Drawing.Font)
        Me.PreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PreviewDialog.ImeMode = CType(resources.GetObject("PrintPreviewDialog1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PreviewDialog.Location = CType(resources.GetObject("PrintPreviewDialog1.Location1"), System.Drawing.Point)
        Me.PreviewDialog.MaximumSize = CType(resources.GetObject("PrintPreviewDialog1.MaximumSize"), System.Drawing.Size)
        Me.PreviewDialog.MinimumSize = CType(resources.GetObject("PrintPreviewDialog1.MinimumSize"), System.Drawing.Size)
        Me.PreviewDialog.Name = "PrintPreviewDialog1"
        Me.PreviewDialog.RightToLeft = CType(resources.GetObject("PrintPreviewDialog1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PreviewDialog.StartPosition = CType(resources.GetObject("PrintPreviewDialog1.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.PreviewDialog.Text = resources.GetString("PrintPreviewDialog1.Text")
        Me.PreviewDialog.TransparencyKey = System.Drawing.Color.Empty
        Me.PreviewDialog.Visible = CType(resources.GetObject("PrintPreviewDialog1.Visible"), Boolean)
        '
        'Document
        '
        '
        'fPrint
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
        Me.Controls.Add(Me.MainPanel)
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
        Me.Name = "fPrint"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.MainPanel.ResumeLayout(False)
        Me.ListPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
