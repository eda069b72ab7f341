Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseNameDialog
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
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents DatabaseNameBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents CancelButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OkButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DatabaseListPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UseExistingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AllDataRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OnlyCurrentRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DatabaseListBox As System.Windows.Forms.ListBox
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DatabaseNameDialog))
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.UseExistingCheck = New System.Windows.Forms.CheckBox()
        Me.DatabaseListPanel = New DevComponents.DotNetBar.PanelEx()
        Me.AllDataRadio = New System.Windows.Forms.RadioButton()
        Me.DatabaseListBox = New System.Windows.Forms.ListBox()
        Me.OnlyCurrentRadio = New System.Windows.Forms.RadioButton()
        Me.DatabaseNameBox = New System.Windows.Forms.TextBox()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx()
        Me.CancelButton = New DevComponents.DotNetBar.PanelEx()
        Me.ArtSplitter = New System.Windows.Forms.Splitter()
        Me.OkButton = New DevComponents.DotNetBar.PanelEx()
        Me.MainPanel.SuspendLayout()
        Me.DatabaseListPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.MainPanel.AccessibleDescription = resources.GetString("PanelEx1.AccessibleDescription")
        Me.MainPanel.AccessibleName = resources.GetString("PanelEx1.AccessibleName")
        Me.MainPanel.Anchor = CType(resources.GetObject("PanelEx1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.AutoScroll = CType(resources.GetObject("PanelEx1.AutoScroll"), Boolean)
        Me.MainPanel.AutoScrollMargin = CType(resources.GetObject("PanelEx1.AutoScrollMargin"), System.Drawing.Size)
        Me.MainPanel.AutoScrollMinSize = CType(resources.GetObject("PanelEx1.AutoScrollMinSize"), System.Drawing.Size)
        Me.MainPanel.Controls.Add(Me.UseExistingCheck)
        Me.MainPanel.Controls.Add(Me.DatabaseListPanel)
        Me.MainPanel.Controls.Add(Me.DatabaseNameBox)
        Me.MainPanel.Controls.Add(Me.MessageLabel)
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
        Me.MainPanel.Style.BorderColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.MainPanel.Style.ForeColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.MainPanel.Style.GradientAngle = 90
        Me.MainPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.MainPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.MainPanel.TabIndex = CType(resources.GetObject("PanelEx1.TabIndex"), Integer)
        Me.MainPanel.Text = resources.GetString("PanelEx1.Text")
        Me.MainPanel.Visible = CType(resources.GetObject("PanelEx1.Visible"), Boolean)
        '
        'CheckBox1
        '
        Me.UseExistingCheck.AccessibleDescription = resources.GetString("CheckBox1.AccessibleDescription")
        Me.UseExistingCheck.AccessibleName = resources.GetString("CheckBox1.AccessibleName")
        Me.UseExistingCheck.Anchor = CType(resources.GetObject("CheckBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UseExistingCheck.Appearance = CType(resources.GetObject("CheckBox1.Appearance"), System.Windows.Forms.Appearance)
        Me.UseExistingCheck.BackgroundImage = CType(resources.GetObject("CheckBox1.BackgroundImage"), System.Drawing.Image)
        Me.UseExistingCheck.CheckAlign = CType(resources.GetObject("CheckBox1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.UseExistingCheck.Dock = CType(resources.GetObject("CheckBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.UseExistingCheck.Enabled = CType(resources.GetObject("CheckBox1.Enabled"), Boolean)
        Me.UseExistingCheck.FlatStyle = CType(resources.GetObject("CheckBox1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.UseExistingCheck.Font = CType(resources.GetObject("CheckBox1.Font"), System.Drawing.Font)
        Me.UseExistingCheck.Image = CType(resources.GetObject("CheckBox1.Image"), System.Drawing.Image)
        Me.UseExistingCheck.ImageAlign = CType(resources.GetObject("CheckBox1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.UseExistingCheck.ImageIndex = CType(resources.GetObject("CheckBox1.ImageIndex"), Integer)
        Me.UseExistingCheck.ImeMode = CType(resources.GetObject("CheckBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UseExistingCheck.Location = CType(resources.GetObject("CheckBox1.Location"), System.Drawing.Point)
        Me.UseExistingCheck.Name = "CheckBox1"
        Me.UseExistingCheck.RightToLeft = CType(resources.GetObject("CheckBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UseExistingCheck.Size = CType(resources.GetObject("CheckBox1.Size"), System.Drawing.Size)
        Me.UseExistingCheck.TabIndex = CType(resources.GetObject("CheckBox1.TabIndex"), Integer)
        Me.UseExistingCheck.TextAlign = CType(resources.GetObject("CheckBox1.TextAlign"), System.Drawing.ContentAlignment)
        Me.UseExistingCheck.Visible = CType(resources.GetObject("CheckBox1.Visible"), Boolean)
        '
        'Panel1
        '
        Me.DatabaseListPanel.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.DatabaseListPanel.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.DatabaseListPanel.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DatabaseListPanel.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.DatabaseListPanel.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.DatabaseListPanel.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.DatabaseListPanel.Controls.Add(Me.AllDataRadio)
        Me.DatabaseListPanel.Controls.Add(Me.DatabaseListBox)
        Me.DatabaseListPanel.Controls.Add(Me.OnlyCurrentRadio)
        Me.DatabaseListPanel.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.DatabaseListPanel.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.DatabaseListPanel.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.DatabaseListPanel.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DatabaseListPanel.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.DatabaseListPanel.Name = "Panel1"
        Me.DatabaseListPanel.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DatabaseListPanel.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.DatabaseListPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DatabaseListPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.DatabaseListPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DatabaseListPanel.Style.Border = Global.DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DatabaseListPanel.Style.BorderColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.DatabaseListPanel.Style.ForeColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.DatabaseListPanel.Style.GradientAngle = 90
        Me.DatabaseListPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.DatabaseListPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.DatabaseListPanel.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.DatabaseListPanel.Text = resources.GetString("Panel1.Text")
        Me.DatabaseListPanel.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'RadioButton1
        '
        Me.AllDataRadio.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.AllDataRadio.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.AllDataRadio.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AllDataRadio.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.AllDataRadio.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.AllDataRadio.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.AllDataRadio.Checked = True
        Me.AllDataRadio.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.AllDataRadio.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.AllDataRadio.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AllDataRadio.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.AllDataRadio.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.AllDataRadio.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AllDataRadio.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.AllDataRadio.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AllDataRadio.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.AllDataRadio.Name = "RadioButton1"
        Me.AllDataRadio.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AllDataRadio.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.AllDataRadio.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.AllDataRadio.TabStop = True
        Me.AllDataRadio.Text = resources.GetString("RadioButton1.Text")
        Me.AllDataRadio.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.AllDataRadio.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'lbBdd
        '
        Me.DatabaseListBox.AccessibleDescription = resources.GetString("lbBdd.AccessibleDescription")
        Me.DatabaseListBox.AccessibleName = resources.GetString("lbBdd.AccessibleName")
        Me.DatabaseListBox.Anchor = CType(resources.GetObject("lbBdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DatabaseListBox.BackgroundImage = CType(resources.GetObject("lbBdd.BackgroundImage"), System.Drawing.Image)
        Me.DatabaseListBox.ColumnWidth = CType(resources.GetObject("lbBdd.ColumnWidth"), Integer)
        Me.DatabaseListBox.Dock = CType(resources.GetObject("lbBdd.Dock"), System.Windows.Forms.DockStyle)
        Me.DatabaseListBox.Enabled = CType(resources.GetObject("lbBdd.Enabled"), Boolean)
        Me.DatabaseListBox.Font = CType(resources.GetObject("lbBdd.Font"), System.Drawing.Font)
        Me.DatabaseListBox.HorizontalExtent = CType(resources.GetObject("lbBdd.HorizontalExtent"), Integer)
        Me.DatabaseListBox.HorizontalScrollbar = CType(resources.GetObject("lbBdd.HorizontalScrollbar"), Boolean)
        Me.DatabaseListBox.ImeMode = CType(resources.GetObject("lbBdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DatabaseListBox.IntegralHeight = CType(resources.GetObject("lbBdd.IntegralHeight"), Boolean)
        Me.DatabaseListBox.ItemHeight = CType(resources.GetObject("lbBdd.ItemHeight"), Integer)
        Me.DatabaseListBox.Location = CType(resources.GetObject("lbBdd.Location"), System.Drawing.Point)
        Me.DatabaseListBox.Name = "lbBdd"
        Me.DatabaseListBox.RightToLeft = CType(resources.GetObject("lbBdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DatabaseListBox.ScrollAlwaysVisible = CType(resources.GetObject("lbBdd.ScrollAlwaysVisible"), Boolean)
        Me.DatabaseListBox.Size = CType(resources.GetObject("lbBdd.Size"), System.Drawing.Size)
        Me.DatabaseListBox.TabIndex = CType(resources.GetObject("lbBdd.TabIndex"), Integer)
        Me.DatabaseListBox.Visible = CType(resources.GetObject("lbBdd.Visible"), Boolean)
        '
        'RadioButton2
        '
        Me.OnlyCurrentRadio.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.OnlyCurrentRadio.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.OnlyCurrentRadio.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OnlyCurrentRadio.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.OnlyCurrentRadio.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.OnlyCurrentRadio.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.OnlyCurrentRadio.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.OnlyCurrentRadio.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.OnlyCurrentRadio.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.OnlyCurrentRadio.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.OnlyCurrentRadio.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.OnlyCurrentRadio.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.OnlyCurrentRadio.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.OnlyCurrentRadio.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OnlyCurrentRadio.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.OnlyCurrentRadio.Name = "RadioButton2"
        Me.OnlyCurrentRadio.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OnlyCurrentRadio.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.OnlyCurrentRadio.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.OnlyCurrentRadio.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.OnlyCurrentRadio.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'tbBaseDeDonnee
        '
        Me.DatabaseNameBox.AccessibleDescription = resources.GetString("tbBaseDeDonnee.AccessibleDescription")
        Me.DatabaseNameBox.AccessibleName = resources.GetString("tbBaseDeDonnee.AccessibleName")
        Me.DatabaseNameBox.Anchor = CType(resources.GetObject("tbBaseDeDonnee.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DatabaseNameBox.AutoSize = CType(resources.GetObject("tbBaseDeDonnee.AutoSize"), Boolean)
        Me.DatabaseNameBox.BackgroundImage = CType(resources.GetObject("tbBaseDeDonnee.BackgroundImage"), System.Drawing.Image)
        Me.DatabaseNameBox.Dock = CType(resources.GetObject("tbBaseDeDonnee.Dock"), System.Windows.Forms.DockStyle)
        Me.DatabaseNameBox.Enabled = CType(resources.GetObject("tbBaseDeDonnee.Enabled"), Boolean)
        Me.DatabaseNameBox.Font = CType(resources.GetObject("tbBaseDeDonnee.Font"), System.Drawing.Font)
        Me.DatabaseNameBox.ImeMode = CType(resources.GetObject("tbBaseDeDonnee.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DatabaseNameBox.Location = CType(resources.GetObject("tbBaseDeDonnee.Location"), System.Drawing.Point)
        Me.DatabaseNameBox.MaxLength = CType(resources.GetObject("tbBaseDeDonnee.MaxLength"), Integer)
        Me.DatabaseNameBox.Multiline = CType(resources.GetObject("tbBaseDeDonnee.Multiline"), Boolean)
        Me.DatabaseNameBox.Name = "tbBaseDeDonnee"
        Me.DatabaseNameBox.PasswordChar = CType(resources.GetObject("tbBaseDeDonnee.PasswordChar"), Char)
        Me.DatabaseNameBox.RightToLeft = CType(resources.GetObject("tbBaseDeDonnee.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DatabaseNameBox.ScrollBars = CType(resources.GetObject("tbBaseDeDonnee.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.DatabaseNameBox.Size = CType(resources.GetObject("tbBaseDeDonnee.Size"), System.Drawing.Size)
        Me.DatabaseNameBox.TabIndex = CType(resources.GetObject("tbBaseDeDonnee.TabIndex"), Integer)
        Me.DatabaseNameBox.Text = resources.GetString("tbBaseDeDonnee.Text")
        Me.DatabaseNameBox.TextAlign = CType(resources.GetObject("tbBaseDeDonnee.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DatabaseNameBox.Visible = CType(resources.GetObject("tbBaseDeDonnee.Visible"), Boolean)
        Me.DatabaseNameBox.WordWrap = CType(resources.GetObject("tbBaseDeDonnee.WordWrap"), Boolean)
        '
        'lMessage
        '
        Me.MessageLabel.AccessibleDescription = resources.GetString("lMessage.AccessibleDescription")
        Me.MessageLabel.AccessibleName = resources.GetString("lMessage.AccessibleName")
        Me.MessageLabel.Anchor = CType(resources.GetObject("lMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.AutoSize = CType(resources.GetObject("lMessage.AutoSize"), Boolean)
        Me.MessageLabel.Dock = CType(resources.GetObject("lMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.MessageLabel.Enabled = CType(resources.GetObject("lMessage.Enabled"), Boolean)
        Me.MessageLabel.Font = CType(resources.GetObject("lMessage.Font"), System.Drawing.Font)
        Me.MessageLabel.Image = CType(resources.GetObject("lMessage.Image"), System.Drawing.Image)
        Me.MessageLabel.ImageAlign = CType(resources.GetObject("lMessage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.MessageLabel.ImageIndex = CType(resources.GetObject("lMessage.ImageIndex"), Integer)
        Me.MessageLabel.ImeMode = CType(resources.GetObject("lMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MessageLabel.Location = CType(resources.GetObject("lMessage.Location"), System.Drawing.Point)
        Me.MessageLabel.Name = "lMessage"
        Me.MessageLabel.RightToLeft = CType(resources.GetObject("lMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MessageLabel.Size = CType(resources.GetObject("lMessage.Size"), System.Drawing.Size)
        Me.MessageLabel.TabIndex = CType(resources.GetObject("lMessage.TabIndex"), Integer)
        Me.MessageLabel.TextAlign = CType(resources.GetObject("lMessage.TextAlign"), System.Drawing.ContentAlignment)
        Me.MessageLabel.Visible = CType(resources.GetObject("lMessage.Visible"), Boolean)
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
        Me.StatusBarPanel.Style.Border = Global.DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusBarPanel.Style.BorderColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelBorder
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
        Me.CancelButton.Style.Border = Global.DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CancelButton.Style.BorderColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelBorder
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
        Me.OkButton.Style.Border = Global.DevComponents.DotNetBar.eBorderType.SingleLine
        Me.OkButton.Style.BorderColor.ColorSchemePart = Global.DevComponents.DotNetBar.eColorSchemePart.PanelBorder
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
        'fNewBdd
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
        Me.Name = "fNewBdd"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.MainPanel.ResumeLayout(False)
        Me.DatabaseListPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
