Partial Class ExportForm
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

  Friend WithEvents ContainerPanel As DevComponents.DotNetBar.PanelEx
  Friend WithEvents StatusBarPanel As DevComponents.DotNetBar.PanelEx
  Friend WithEvents ResizeSplitter As System.Windows.Forms.Splitter
  Friend WithEvents CancelButton As DevComponents.DotNetBar.PanelEx
  Friend WithEvents OkButton As DevComponents.DotNetBar.PanelEx
  Friend WithEvents StoreGroupPanel As DevComponents.DotNetBar.PanelEx
  Friend WithEvents StoreRadio As System.Windows.Forms.RadioButton
  Friend WithEvents AlphaRadio As System.Windows.Forms.RadioButton
  Friend WithEvents StoreList As System.Windows.Forms.ListBox
  Friend WithEvents CommentsPanel As DevComponents.DotNetBar.PanelEx

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExportForm))
    Me.ContainerPanel = New DevComponents.DotNetBar.PanelEx
    Me.StoreGroupPanel = New DevComponents.DotNetBar.PanelEx
    Me.CommentsPanel = New DevComponents.DotNetBar.PanelEx
    Me.StoreRadio = New System.Windows.Forms.RadioButton
    Me.StoreList = New System.Windows.Forms.ListBox
    Me.AlphaRadio = New System.Windows.Forms.RadioButton
    Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
    Me.CancelButton = New DevComponents.DotNetBar.PanelEx
    Me.ResizeSplitter = New System.Windows.Forms.Splitter
    Me.OkButton = New DevComponents.DotNetBar.PanelEx
    Me.ContainerPanel.SuspendLayout()
    Me.StoreGroupPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelEx1
    '
    Me.ContainerPanel.AccessibleDescription = resources.GetString("PanelEx1.AccessibleDescription")
    Me.ContainerPanel.AccessibleName = resources.GetString("PanelEx1.AccessibleName")
    Me.ContainerPanel.Anchor = CType(resources.GetObject("PanelEx1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.ContainerPanel.AutoScroll = CType(resources.GetObject("PanelEx1.AutoScroll"), Boolean)
    Me.ContainerPanel.AutoScrollMargin = CType(resources.GetObject("PanelEx1.AutoScrollMargin"), System.Drawing.Size)
    Me.ContainerPanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx1.AutoScrollMinSize"), System.Drawing.Size)
    Me.ContainerPanel.Controls.Add(Me.StoreGroupPanel)
    Me.ContainerPanel.Controls.Add(Me.StatusBarPanel)
    Me.ContainerPanel.Controls.Add(Me.CancelButton)
    Me.ContainerPanel.Controls.Add(Me.ResizeSplitter)
    Me.ContainerPanel.Controls.Add(Me.OkButton)
    Me.ContainerPanel.Dock = CType(resources.GetObject("PanelEx1.Dock"), System.Windows.Forms.DockStyle)
    Me.ContainerPanel.Enabled = CType(resources.GetObject("PanelEx1.Enabled"), Boolean)
    Me.ContainerPanel.Font = CType(resources.GetObject("PanelEx1.Font"), System.Drawing.Font)
    Me.ContainerPanel.ImeMode = CType(resources.GetObject("PanelEx1.ImeMode"), System.Windows.Forms.ImeMode)
    Me.ContainerPanel.Location = CType(resources.GetObject("PanelEx1.Location"), System.Drawing.Point)
    Me.ContainerPanel.Name = "PanelEx1"
    Me.ContainerPanel.RightToLeft = CType(resources.GetObject("PanelEx1.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ContainerPanel.Size = CType(resources.GetObject("PanelEx1.Size"), System.Drawing.Size)
    Me.ContainerPanel.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.ContainerPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
    Me.ContainerPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
    Me.ContainerPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.ContainerPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.ContainerPanel.Style.GradientAngle = 90
    Me.ContainerPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
    Me.ContainerPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
    Me.ContainerPanel.TabIndex = CType(resources.GetObject("PanelEx1.TabIndex"), Integer)
    Me.ContainerPanel.Text = resources.GetString("PanelEx1.Text")
    Me.ContainerPanel.Visible = CType(resources.GetObject("PanelEx1.Visible"), Boolean)
    '
    'Panel1
    '
    Me.StoreGroupPanel.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
    Me.StoreGroupPanel.AccessibleName = resources.GetString("Panel1.AccessibleName")
    Me.StoreGroupPanel.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.StoreGroupPanel.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
    Me.StoreGroupPanel.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
    Me.StoreGroupPanel.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
    Me.StoreGroupPanel.Controls.Add(Me.CommentsPanel)
    Me.StoreGroupPanel.Controls.Add(Me.StoreRadio)
    Me.StoreGroupPanel.Controls.Add(Me.StoreList)
    Me.StoreGroupPanel.Controls.Add(Me.AlphaRadio)
    Me.StoreGroupPanel.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
    Me.StoreGroupPanel.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
    Me.StoreGroupPanel.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
    Me.StoreGroupPanel.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
    Me.StoreGroupPanel.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
    Me.StoreGroupPanel.Name = "Panel1"
    Me.StoreGroupPanel.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StoreGroupPanel.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
    Me.StoreGroupPanel.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.StoreGroupPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
    Me.StoreGroupPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
    Me.StoreGroupPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.StoreGroupPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.StoreGroupPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.StoreGroupPanel.Style.GradientAngle = 90
    Me.StoreGroupPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
    Me.StoreGroupPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
    Me.StoreGroupPanel.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
    Me.StoreGroupPanel.Text = resources.GetString("Panel1.Text")
    Me.StoreGroupPanel.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
    '
    'pCommentaires
    '
    Me.CommentsPanel.AccessibleDescription = resources.GetString("pCommentaires.AccessibleDescription")
    Me.CommentsPanel.AccessibleName = resources.GetString("pCommentaires.AccessibleName")
    Me.CommentsPanel.Anchor = CType(resources.GetObject("pCommentaires.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CommentsPanel.AutoScroll = CType(resources.GetObject("pCommentaires.AutoScroll"), Boolean)
    Me.CommentsPanel.AutoScrollMargin = CType(resources.GetObject("pCommentaires.AutoScrollMargin"), System.Drawing.Size)
    Me.CommentsPanel.AutoScrollMinSize = CType(resources.GetObject("pCommentaires.AutoScrollMinSize"), System.Drawing.Size)
    Me.CommentsPanel.Dock = CType(resources.GetObject("pCommentaires.Dock"), System.Windows.Forms.DockStyle)
    Me.CommentsPanel.Enabled = CType(resources.GetObject("pCommentaires.Enabled"), Boolean)
    Me.CommentsPanel.Font = CType(resources.GetObject("pCommentaires.Font"), System.Drawing.Font)
    Me.CommentsPanel.ImeMode = CType(resources.GetObject("pCommentaires.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CommentsPanel.Location = CType(resources.GetObject("pCommentaires.Location"), System.Drawing.Point)
    Me.CommentsPanel.Name = "pCommentaires"
    Me.CommentsPanel.RightToLeft = CType(resources.GetObject("pCommentaires.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CommentsPanel.Size = CType(resources.GetObject("pCommentaires.Size"), System.Drawing.Size)
    Me.CommentsPanel.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.CommentsPanel.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
    Me.CommentsPanel.Style.BackColor2.Color = System.Drawing.Color.AliceBlue
    Me.CommentsPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.CommentsPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.CommentsPanel.Style.ForeColor.Color = System.Drawing.Color.Black
    Me.CommentsPanel.Style.GradientAngle = 90
    Me.CommentsPanel.Style.WordWrap = True
    Me.CommentsPanel.TabIndex = CType(resources.GetObject("pCommentaires.TabIndex"), Integer)
    Me.CommentsPanel.Text = resources.GetString("pCommentaires.Text")
    Me.CommentsPanel.Visible = CType(resources.GetObject("pCommentaires.Visible"), Boolean)
    '
    'RadioButton1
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
    Me.StoreRadio.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
    Me.StoreRadio.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
    '
    'lbMagasins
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
    'RadioButton2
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
    Me.AlphaRadio.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
    Me.AlphaRadio.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
    '
    'StatusBarArt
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
    'btAnnule
    '
    Me.CancelButton.AccessibleDescription = resources.GetString("btAnnule.AccessibleDescription")
    Me.CancelButton.AccessibleName = resources.GetString("btAnnule.AccessibleName")
    Me.CancelButton.Anchor = CType(resources.GetObject("btAnnule.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CancelButton.AutoScroll = CType(resources.GetObject("btAnnule.AutoScroll"), Boolean)
    Me.CancelButton.AutoScrollMargin = CType(resources.GetObject("btAnnule.AutoScrollMargin"), System.Drawing.Size)
    Me.CancelButton.AutoScrollMinSize = CType(resources.GetObject("btAnnule.AutoScrollMinSize"), System.Drawing.Size)
    Me.CancelButton.Dock = CType(resources.GetObject("btAnnule.Dock"), System.Windows.Forms.DockStyle)
    Me.CancelButton.Enabled = CType(resources.GetObject("btAnnule.Enabled"), Boolean)
    Me.CancelButton.Font = CType(resources.GetObject("btAnnule.Font"), System.Drawing.Font)
    Me.CancelButton.ImeMode = CType(resources.GetObject("btAnnule.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CancelButton.Location = CType(resources.GetObject("btAnnule.Location"), System.Drawing.Point)
    Me.CancelButton.Name = "btAnnule"
    Me.CancelButton.RightToLeft = CType(resources.GetObject("btAnnule.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CancelButton.Size = CType(resources.GetObject("btAnnule.Size"), System.Drawing.Size)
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
    Me.CancelButton.TabIndex = CType(resources.GetObject("btAnnule.TabIndex"), Integer)
    Me.CancelButton.Visible = CType(resources.GetObject("btAnnule.Visible"), Boolean)
    '
    'SplitterArt
    '
    Me.ResizeSplitter.AccessibleDescription = resources.GetString("SplitterArt.AccessibleDescription")
    Me.ResizeSplitter.AccessibleName = resources.GetString("SplitterArt.AccessibleName")
    Me.ResizeSplitter.Anchor = CType(resources.GetObject("SplitterArt.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.ResizeSplitter.BackgroundImage = CType(resources.GetObject("SplitterArt.BackgroundImage"), System.Drawing.Image)
    Me.ResizeSplitter.Cursor = System.Windows.Forms.Cursors.Default
    Me.ResizeSplitter.Dock = CType(resources.GetObject("SplitterArt.Dock"), System.Windows.Forms.DockStyle)
    Me.ResizeSplitter.Enabled = CType(resources.GetObject("SplitterArt.Enabled"), Boolean)
    Me.ResizeSplitter.Font = CType(resources.GetObject("SplitterArt.Font"), System.Drawing.Font)
    Me.ResizeSplitter.ImeMode = CType(resources.GetObject("SplitterArt.ImeMode"), System.Windows.Forms.ImeMode)
    Me.ResizeSplitter.Location = CType(resources.GetObject("SplitterArt.Location"), System.Drawing.Point)
    Me.ResizeSplitter.MinExtra = CType(resources.GetObject("SplitterArt.MinExtra"), Integer)
    Me.ResizeSplitter.MinSize = CType(resources.GetObject("SplitterArt.MinSize"), Integer)
    Me.ResizeSplitter.Name = "SplitterArt"
    Me.ResizeSplitter.RightToLeft = CType(resources.GetObject("SplitterArt.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ResizeSplitter.Size = CType(resources.GetObject("SplitterArt.Size"), System.Drawing.Size)
    Me.ResizeSplitter.TabIndex = CType(resources.GetObject("SplitterArt.TabIndex"), Integer)
    Me.ResizeSplitter.TabStop = False
    Me.ResizeSplitter.Visible = CType(resources.GetObject("SplitterArt.Visible"), Boolean)
    '
    'btOK
    '
    Me.OkButton.AccessibleDescription = resources.GetString("btOK.AccessibleDescription")
    Me.OkButton.AccessibleName = resources.GetString("btOK.AccessibleName")
    Me.OkButton.Anchor = CType(resources.GetObject("btOK.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.OkButton.AutoScroll = CType(resources.GetObject("btOK.AutoScroll"), Boolean)
    Me.OkButton.AutoScrollMargin = CType(resources.GetObject("btOK.AutoScrollMargin"), System.Drawing.Size)
    Me.OkButton.AutoScrollMinSize = CType(resources.GetObject("btOK.AutoScrollMinSize"), System.Drawing.Size)
    Me.OkButton.Dock = CType(resources.GetObject("btOK.Dock"), System.Windows.Forms.DockStyle)
    Me.OkButton.Enabled = CType(resources.GetObject("btOK.Enabled"), Boolean)
    Me.OkButton.Font = CType(resources.GetObject("btOK.Font"), System.Drawing.Font)
    Me.OkButton.ImeMode = CType(resources.GetObject("btOK.ImeMode"), System.Windows.Forms.ImeMode)
    Me.OkButton.Location = CType(resources.GetObject("btOK.Location"), System.Drawing.Point)
    Me.OkButton.Name = "btOK"
    Me.OkButton.RightToLeft = CType(resources.GetObject("btOK.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.OkButton.Size = CType(resources.GetObject("btOK.Size"), System.Drawing.Size)
    Me.OkButton.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.OkButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
    Me.OkButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
    Me.OkButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.OkButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.OkButton.Style.ForeColor.Color = System.Drawing.Color.Black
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
    Me.OkButton.TabIndex = CType(resources.GetObject("btOK.TabIndex"), Integer)
    Me.OkButton.Visible = CType(resources.GetObject("btOK.Visible"), Boolean)
    '
    'fExport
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
    Me.Controls.Add(Me.ContainerPanel)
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
    Me.Name = "fExport"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ShowInTaskbar = False
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.ContainerPanel.ResumeLayout(False)
    Me.StoreGroupPanel.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

End Class
