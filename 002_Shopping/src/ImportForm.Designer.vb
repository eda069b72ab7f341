Partial Public Class ImportForm
    Inherits RootForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StatusBarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ArtSplitter As System.Windows.Forms.Splitter
    Friend WithEvents CancelButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OkButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ListPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CommentsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BaseNameLabel As System.Windows.Forms.Label
    Friend WithEvents ListNameLabel As System.Windows.Forms.Label
    Friend WithEvents BaseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ListCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BaseNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListNameTextBox As System.Windows.Forms.TextBox

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ImportForm))
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx
        Me.ListPanel = New DevComponents.DotNetBar.PanelEx
        Me.BaseCheckBox = New System.Windows.Forms.CheckBox
        Me.CommentsPanel = New DevComponents.DotNetBar.PanelEx
        Me.ListCheckBox = New System.Windows.Forms.CheckBox
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
        Me.CancelButton = New DevComponents.DotNetBar.PanelEx
        Me.ArtSplitter = New System.Windows.Forms.Splitter
        Me.OkButton = New DevComponents.DotNetBar.PanelEx
        Me.BaseNameTextBox = New System.Windows.Forms.TextBox
        Me.BaseNameLabel = New System.Windows.Forms.Label
        Me.ListNameLabel = New System.Windows.Forms.Label
        Me.ListNameTextBox = New System.Windows.Forms.TextBox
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
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.ArtSplitter)
        Me.MainPanel.Controls.Add(Me.OkButton)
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
        Me.MainPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
        Me.MainPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedText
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
        Me.ListPanel.Controls.Add(Me.BaseNameLabel)
        Me.ListPanel.Controls.Add(Me.BaseNameTextBox)
        Me.ListPanel.Controls.Add(Me.BaseCheckBox)
        Me.ListPanel.Controls.Add(Me.CommentsPanel)
        Me.ListPanel.Controls.Add(Me.ListCheckBox)
        Me.ListPanel.Controls.Add(Me.ListNameLabel)
        Me.ListPanel.Controls.Add(Me.ListNameTextBox)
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
        Me.ListPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
        Me.ListPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedText
        Me.ListPanel.Style.GradientAngle = 90
        Me.ListPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.ListPanel.Text = resources.GetString("Panel1.Text")
        Me.ListPanel.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'BaseCheckBox
        '
        Me.BaseCheckBox.AccessibleDescription = resources.GetString("chkbase.AccessibleDescription")
        Me.BaseCheckBox.AccessibleName = resources.GetString("chkbase.AccessibleName")
        Me.BaseCheckBox.Anchor = CType(resources.GetObject("chkbase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BaseCheckBox.Appearance = CType(resources.GetObject("chkbase.Appearance"), System.Windows.Forms.Appearance)
        Me.BaseCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.BaseCheckBox.BackgroundImage = CType(resources.GetObject("chkbase.BackgroundImage"), System.Drawing.Image)
        Me.BaseCheckBox.CheckAlign = CType(resources.GetObject("chkbase.CheckAlign"), System.Drawing.ContentAlignment)
        Me.BaseCheckBox.Checked = True
        Me.BaseCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BaseCheckBox.Dock = CType(resources.GetObject("chkbase.Dock"), System.Windows.Forms.DockStyle)
        Me.BaseCheckBox.Enabled = CType(resources.GetObject("chkbase.Enabled"), Boolean)
        Me.BaseCheckBox.FlatStyle = CType(resources.GetObject("chkbase.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BaseCheckBox.Font = CType(resources.GetObject("chkbase.Font"), System.Drawing.Font)
        Me.BaseCheckBox.Image = CType(resources.GetObject("chkbase.Image"), System.Drawing.Image)
        Me.BaseCheckBox.ImageAlign = CType(resources.GetObject("chkbase.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BaseCheckBox.ImageIndex = CType(resources.GetObject("chkbase.ImageIndex"), Integer)
        Me.BaseCheckBox.ImeMode = CType(resources.GetObject("chkbase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BaseCheckBox.Location = CType(resources.GetObject("chkbase.Location"), System.Drawing.Point)
        Me.BaseCheckBox.Name = "chkbase"
        Me.BaseCheckBox.RightToLeft = CType(resources.GetObject("chkbase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BaseCheckBox.Size = CType(resources.GetObject("chkbase.Size"), System.Drawing.Size)
        Me.BaseCheckBox.TabIndex = CType(resources.GetObject("chkbase.TabIndex"), Integer)
        Me.BaseCheckBox.TextAlign = CType(resources.GetObject("chkbase.TextAlign"), System.Drawing.ContentAlignment)
        Me.BaseCheckBox.Visible = CType(resources.GetObject("chkbase.Visible"), Boolean)
        '
        'CommentsPanel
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
        Me.CommentsPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
        Me.CommentsPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.CommentsPanel.Style.GradientAngle = 90
        Me.CommentsPanel.Style.WordWrap = True
        Me.CommentsPanel.TabIndex = CType(resources.GetObject("pCommentaires.TabIndex"), Integer)
        Me.CommentsPanel.Text = resources.GetString("pCommentaires.Text")
        Me.CommentsPanel.Visible = CType(resources.GetObject("pCommentaires.Visible"), Boolean)
        '
        'ListCheckBox
        '
        Me.ListCheckBox.AccessibleDescription = resources.GetString("chkListe.AccessibleDescription")
        Me.ListCheckBox.AccessibleName = resources.GetString("chkListe.AccessibleName")
        Me.ListCheckBox.Anchor = CType(resources.GetObject("chkListe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListCheckBox.Appearance = CType(resources.GetObject("chkListe.Appearance"), System.Windows.Forms.Appearance)
        Me.ListCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.ListCheckBox.BackgroundImage = CType(resources.GetObject("chkListe.BackgroundImage"), System.Drawing.Image)
        Me.ListCheckBox.CheckAlign = CType(resources.GetObject("chkListe.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ListCheckBox.Checked = True
        Me.ListCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ListCheckBox.Dock = CType(resources.GetObject("chkListe.Dock"), System.Windows.Forms.DockStyle)
        Me.ListCheckBox.Enabled = CType(resources.GetObject("chkListe.Enabled"), Boolean)
        Me.ListCheckBox.FlatStyle = CType(resources.GetObject("chkListe.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ListCheckBox.Font = CType(resources.GetObject("chkListe.Font"), System.Drawing.Font)
        Me.ListCheckBox.Image = CType(resources.GetObject("chkListe.Image"), System.Drawing.Image)
        Me.ListCheckBox.ImageAlign = CType(resources.GetObject("chkListe.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ListCheckBox.ImageIndex = CType(resources.GetObject("chkListe.ImageIndex"), Integer)
        Me.ListCheckBox.ImeMode = CType(resources.GetObject("chkListe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListCheckBox.Location = CType(resources.GetObject("chkListe.Location"), System.Drawing.Point)
        Me.ListCheckBox.Name = "chkListe"
        Me.ListCheckBox.RightToLeft = CType(resources.GetObject("chkListe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListCheckBox.Size = CType(resources.GetObject("chkListe.Size"), System.Drawing.Size)
        Me.ListCheckBox.TabIndex = CType(resources.GetObject("chkListe.TabIndex"), Integer)
        Me.ListCheckBox.TextAlign = CType(resources.GetObject("chkListe.TextAlign"), System.Drawing.ContentAlignment)
        Me.ListCheckBox.Visible = CType(resources.GetObject("chkListe.Visible"), Boolean)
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
        Me.StatusBarPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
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
        'CancelButton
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
        Me.CancelButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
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
        'OkButton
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
        Me.OkButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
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
        'BaseNameTextBox
        '
        Me.BaseNameTextBox.AccessibleDescription = resources.GetString("txtNomBase.AccessibleDescription")
        Me.BaseNameTextBox.AccessibleName = resources.GetString("txtNomBase.AccessibleName")
        Me.BaseNameTextBox.Anchor = CType(resources.GetObject("txtNomBase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BaseNameTextBox.AutoSize = CType(resources.GetObject("txtNomBase.AutoSize"), Boolean)
        Me.BaseNameTextBox.BackgroundImage = CType(resources.GetObject("txtNomBase.BackgroundImage"), System.Drawing.Image)
        Me.BaseNameTextBox.Dock = CType(resources.GetObject("txtNomBase.Dock"), System.Windows.Forms.DockStyle)
        Me.BaseNameTextBox.Enabled = CType(resources.GetObject("txtNomBase.Enabled"), Boolean)
        Me.BaseNameTextBox.Font = CType(resources.GetObject("txtNomBase.Font"), System.Drawing.Font)
        Me.BaseNameTextBox.ImeMode = CType(resources.GetObject("txtNomBase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BaseNameTextBox.Location = CType(resources.GetObject("txtNomBase.Location"), System.Drawing.Point)
        Me.BaseNameTextBox.MaxLength = CType(resources.GetObject("txtNomBase.MaxLength"), Integer)
        Me.BaseNameTextBox.Multiline = CType(resources.GetObject("txtNomBase.Multiline"), Boolean)
        Me.BaseNameTextBox.Name = "txtNomBase"
        Me.BaseNameTextBox.PasswordChar = CType(resources.GetObject("txtNomBase.PasswordChar"), Char)
        Me.BaseNameTextBox.RightToLeft = CType(resources.GetObject("txtNomBase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BaseNameTextBox.ScrollBars = CType(resources.GetObject("txtNomBase.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.BaseNameTextBox.Size = CType(resources.GetObject("txtNomBase.Size"), System.Drawing.Size)
        Me.BaseNameTextBox.TabIndex = CType(resources.GetObject("txtNomBase.TabIndex"), Integer)
        Me.BaseNameTextBox.Text = resources.GetString("txtNomBase.Text")
        Me.BaseNameTextBox.TextAlign = CType(resources.GetObject("txtNomBase.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.BaseNameTextBox.Visible = CType(resources.GetObject("txtNomBase.Visible"), Boolean)
        Me.BaseNameTextBox.WordWrap = CType(resources.GetObject("txtNomBase.WordWrap"), Boolean)
        '
        'BaseNameLabel
        '
        Me.BaseNameLabel.AccessibleDescription = resources.GetString("lNomFich.AccessibleDescription")
        Me.BaseNameLabel.AccessibleName = resources.GetString("lNomFich.AccessibleName")
        Me.BaseNameLabel.Anchor = CType(resources.GetObject("lNomFich.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BaseNameLabel.AutoSize = CType(resources.GetObject("lNomFich.AutoSize"), Boolean)
        Me.BaseNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.BaseNameLabel.Dock = CType(resources.GetObject("lNomFich.Dock"), System.Windows.Forms.DockStyle)
        Me.BaseNameLabel.Enabled = CType(resources.GetObject("lNomFich.Enabled"), Boolean)
        Me.BaseNameLabel.Font = CType(resources.GetObject("lNomFich.Font"), System.Drawing.Font)
        Me.BaseNameLabel.Image = CType(resources.GetObject("lNomFich.Image"), System.Drawing.Image)
        Me.BaseNameLabel.ImageAlign = CType(resources.GetObject("lNomFich.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BaseNameLabel.ImageIndex = CType(resources.GetObject("lNomFich.ImageIndex"), Integer)
        Me.BaseNameLabel.ImeMode = CType(resources.GetObject("lNomFich.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BaseNameLabel.Location = CType(resources.GetObject("lNomFich.Location"), System.Drawing.Point)
        Me.BaseNameLabel.Name = "lNomFich"
        Me.BaseNameLabel.RightToLeft = CType(resources.GetObject("lNomFich.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BaseNameLabel.Size = CType(resources.GetObject("lNomFich.Size"), System.Drawing.Size)
        Me.BaseNameLabel.TabIndex = CType(resources.GetObject("lNomFich.TabIndex"), Integer)
        Me.BaseNameLabel.Text = resources.GetString("lNomFich.Text")
        Me.BaseNameLabel.TextAlign = CType(resources.GetObject("lNomFich.TextAlign"), System.Drawing.ContentAlignment)
        Me.BaseNameLabel.Visible = CType(resources.GetObject("lNomFich.Visible"), Boolean)
        '
        'ListNameLabel
        '
        Me.ListNameLabel.AccessibleDescription = resources.GetString("lNomList.AccessibleDescription")
        Me.ListNameLabel.AccessibleName = resources.GetString("lNomList.AccessibleName")
        Me.ListNameLabel.Anchor = CType(resources.GetObject("lNomList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListNameLabel.AutoSize = CType(resources.GetObject("lNomList.AutoSize"), Boolean)
        Me.ListNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.ListNameLabel.Dock = CType(resources.GetObject("lNomList.Dock"), System.Windows.Forms.DockStyle)
        Me.ListNameLabel.Enabled = CType(resources.GetObject("lNomList.Enabled"), Boolean)
        Me.ListNameLabel.Font = CType(resources.GetObject("lNomList.Font"), System.Drawing.Font)
        Me.ListNameLabel.Image = CType(resources.GetObject("lNomList.Image"), System.Drawing.Image)
        Me.ListNameLabel.ImageAlign = CType(resources.GetObject("lNomList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ListNameLabel.ImageIndex = CType(resources.GetObject("lNomList.ImageIndex"), Integer)
        Me.ListNameLabel.ImeMode = CType(resources.GetObject("lNomList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListNameLabel.Location = CType(resources.GetObject("lNomList.Location"), System.Drawing.Point)
        Me.ListNameLabel.Name = "lNomList"
        Me.ListNameLabel.RightToLeft = CType(resources.GetObject("lNomList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListNameLabel.Size = CType(resources.GetObject("lNomList.Size"), System.Drawing.Size)
        Me.ListNameLabel.TabIndex = CType(resources.GetObject("lNomList.TabIndex"), Integer)
        Me.ListNameLabel.Text = resources.GetString("lNomList.Text")
        Me.ListNameLabel.TextAlign = CType(resources.GetObject("lNomList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ListNameLabel.Visible = CType(resources.GetObject("lNomList.Visible"), Boolean)
        '
        'ListNameTextBox
        '
        Me.ListNameTextBox.AccessibleDescription = resources.GetString("txtNomListe.AccessibleDescription")
        Me.ListNameTextBox.AccessibleName = resources.GetString("txtNomListe.AccessibleName")
        Me.ListNameTextBox.Anchor = CType(resources.GetObject("txtNomListe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListNameTextBox.AutoSize = CType(resources.GetObject("txtNomListe.AutoSize"), Boolean)
        Me.ListNameTextBox.BackgroundImage = CType(resources.GetObject("txtNomListe.BackgroundImage"), System.Drawing.Image)
        Me.ListNameTextBox.Dock = CType(resources.GetObject("txtNomListe.Dock"), System.Windows.Forms.DockStyle)
        Me.ListNameTextBox.Enabled = CType(resources.GetObject("txtNomListe.Enabled"), Boolean)
        Me.ListNameTextBox.Font = CType(resources.GetObject("txtNomListe.Font"), System.Drawing.Font)
        Me.ListNameTextBox.ImeMode = CType(resources.GetObject("txtNomListe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListNameTextBox.Location = CType(resources.GetObject("txtNomListe.Location"), System.Drawing.Point)
        Me.ListNameTextBox.MaxLength = CType(resources.GetObject("txtNomListe.MaxLength"), Integer)
        Me.ListNameTextBox.Multiline = CType(resources.GetObject("txtNomListe.Multiline"), Boolean)
        Me.ListNameTextBox.Name = "txtNomListe"
        Me.ListNameTextBox.PasswordChar = CType(resources.GetObject("txtNomListe.PasswordChar"), Char)
        Me.ListNameTextBox.RightToLeft = CType(resources.GetObject("txtNomListe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListNameTextBox.ScrollBars = CType(resources.GetObject("txtNomListe.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.ListNameTextBox.Size = CType(resources.GetObject("txtNomListe.Size"), System.Drawing.Size)
        Me.ListNameTextBox.TabIndex = CType(resources.GetObject("txtNomListe.TabIndex"), Integer)
        Me.ListNameTextBox.Text = resources.GetString("txtNomListe.Text")
        Me.ListNameTextBox.TextAlign = CType(resources.GetObject("txtNomListe.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ListNameTextBox.Visible = CType(resources.GetObject("txtNomListe.Visible"), Boolean)
        Me.ListNameTextBox.WordWrap = CType(resources.GetObject("txtNomListe.WordWrap"), Boolean)
        '
        'ImportForm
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
        Me.Name = "fImport"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.MainPanel.ResumeLayout(False)
        Me.ListPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
