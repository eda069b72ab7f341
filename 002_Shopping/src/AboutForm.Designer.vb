<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits RootForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents _lDateAppli As System.Windows.Forms.Label
    Friend WithEvents _pbBradeVo As System.Windows.Forms.PictureBox
    Friend WithEvents _lSite As System.Windows.Forms.Label
    Friend WithEvents _lEmail As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents _btOK As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents _lNomAppli2 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._lEmail = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me._lNomAppli2 = New System.Windows.Forms.Label
        Me._btOK = New DevComponents.DotNetBar.PanelEx
        Me._pbBradeVo = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me._lSite = New System.Windows.Forms.Label
        Me._lDateAppli = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me._lEmail)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me._lNomAppli2)
        Me.Panel1.Controls.Add(Me._btOK)
        Me.Panel1.Controls.Add(Me._pbBradeVo)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me._lSite)
        Me.Panel1.Controls.Add(Me._lDateAppli)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'lEmail
        '
        Me._lEmail.AccessibleDescription = resources.GetString("lEmail.AccessibleDescription")
        Me._lEmail.AccessibleName = resources.GetString("lEmail.AccessibleName")
        Me._lEmail.Anchor = CType(resources.GetObject("lEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._lEmail.AutoSize = CType(resources.GetObject("lEmail.AutoSize"), Boolean)
        Me._lEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lEmail.Dock = CType(resources.GetObject("lEmail.Dock"), System.Windows.Forms.DockStyle)
        Me._lEmail.Enabled = CType(resources.GetObject("lEmail.Enabled"), Boolean)
        Me._lEmail.Font = CType(resources.GetObject("lEmail.Font"), System.Drawing.Font)
        Me._lEmail.ForeColor = System.Drawing.Color.CornflowerBlue
        Me._lEmail.Image = CType(resources.GetObject("lEmail.Image"), System.Drawing.Image)
        Me._lEmail.ImageAlign = CType(resources.GetObject("lEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me._lEmail.ImageIndex = CType(resources.GetObject("lEmail.ImageIndex"), Integer)
        Me._lEmail.ImeMode = CType(resources.GetObject("lEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me._lEmail.Location = CType(resources.GetObject("lEmail.Location"), System.Drawing.Point)
        Me._lEmail.Name = "lEmail"
        Me._lEmail.RightToLeft = CType(resources.GetObject("lEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._lEmail.Size = CType(resources.GetObject("lEmail.Size"), System.Drawing.Size)
        Me._lEmail.TabIndex = CType(resources.GetObject("lEmail.TabIndex"), Integer)
        Me._lEmail.Text = resources.GetString("lEmail.Text")
        Me._lEmail.TextAlign = CType(resources.GetObject("lEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me._lEmail.Visible = CType(resources.GetObject("lEmail.Visible"), Boolean)
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = resources.GetString("PictureBox3.AccessibleDescription")
        Me.PictureBox3.AccessibleName = resources.GetString("PictureBox3.AccessibleName")
        Me.PictureBox3.Anchor = CType(resources.GetObject("PictureBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Dock = CType(resources.GetObject("PictureBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox3.Enabled = CType(resources.GetObject("PictureBox3.Enabled"), Boolean)
        Me.PictureBox3.Font = CType(resources.GetObject("PictureBox3.Font"), System.Drawing.Font)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = CType(resources.GetObject("PictureBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox3.Location = CType(resources.GetObject("PictureBox3.Location"), System.Drawing.Point)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.RightToLeft = CType(resources.GetObject("PictureBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox3.Size = CType(resources.GetObject("PictureBox3.Size"), System.Drawing.Size)
        Me.PictureBox3.SizeMode = CType(resources.GetObject("PictureBox3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox3.TabIndex = CType(resources.GetObject("PictureBox3.TabIndex"), Integer)
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Text = resources.GetString("PictureBox3.Text")
        Me.PictureBox3.Visible = CType(resources.GetObject("PictureBox3.Visible"), Boolean)
        '
        'lNomAppli
        '
        Me._lNomAppli2.AccessibleDescription = resources.GetString("lNomAppli.AccessibleDescription")
        Me._lNomAppli2.AccessibleName = resources.GetString("lNomAppli.AccessibleName")
        Me._lNomAppli2.Anchor = CType(resources.GetObject("lNomAppli.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._lNomAppli2.AutoSize = CType(resources.GetObject("lNomAppli.AutoSize"), Boolean)
        Me._lNomAppli2.Dock = CType(resources.GetObject("lNomAppli.Dock"), System.Windows.Forms.DockStyle)
        Me._lNomAppli2.Enabled = CType(resources.GetObject("lNomAppli.Enabled"), Boolean)
        Me._lNomAppli2.Font = CType(resources.GetObject("lNomAppli.Font"), System.Drawing.Font)
        Me._lNomAppli2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me._lNomAppli2.Image = CType(resources.GetObject("lNomAppli.Image"), System.Drawing.Image)
        Me._lNomAppli2.ImageAlign = CType(resources.GetObject("lNomAppli.ImageAlign"), System.Drawing.ContentAlignment)
        Me._lNomAppli2.ImageIndex = CType(resources.GetObject("lNomAppli.ImageIndex"), Integer)
        Me._lNomAppli2.ImeMode = CType(resources.GetObject("lNomAppli.ImeMode"), System.Windows.Forms.ImeMode)
        Me._lNomAppli2.Location = CType(resources.GetObject("lNomAppli.Location"), System.Drawing.Point)
        Me._lNomAppli2.Name = "lNomAppli"
        Me._lNomAppli2.RightToLeft = CType(resources.GetObject("lNomAppli.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._lNomAppli2.Size = CType(resources.GetObject("lNomAppli.Size"), System.Drawing.Size)
        Me._lNomAppli2.TabIndex = CType(resources.GetObject("lNomAppli.TabIndex"), Integer)
        Me._lNomAppli2.Text = resources.GetString("lNomAppli.Text")
        Me._lNomAppli2.TextAlign = CType(resources.GetObject("lNomAppli.TextAlign"), System.Drawing.ContentAlignment)
        Me._lNomAppli2.Visible = CType(resources.GetObject("lNomAppli.Visible"), Boolean)
        '
        'btOK
        '
        Me._btOK.AccessibleDescription = resources.GetString("btOK.AccessibleDescription")
        Me._btOK.AccessibleName = resources.GetString("btOK.AccessibleName")
        Me._btOK.Anchor = CType(resources.GetObject("btOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._btOK.AutoScroll = CType(resources.GetObject("btOK.AutoScroll"), Boolean)
        Me._btOK.AutoScrollMargin = CType(resources.GetObject("btOK.AutoScrollMargin"), System.Drawing.Size)
        Me._btOK.AutoScrollMinSize = CType(resources.GetObject("btOK.AutoScrollMinSize"), System.Drawing.Size)
        Me._btOK.Dock = CType(resources.GetObject("btOK.Dock"), System.Windows.Forms.DockStyle)
        Me._btOK.Enabled = CType(resources.GetObject("btOK.Enabled"), Boolean)
        Me._btOK.Font = CType(resources.GetObject("btOK.Font"), System.Drawing.Font)
        Me._btOK.ImeMode = CType(resources.GetObject("btOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me._btOK.Location = CType(resources.GetObject("btOK.Location"), System.Drawing.Point)
        Me._btOK.Name = "btOK"
        Me._btOK.RightToLeft = CType(resources.GetObject("btOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._btOK.Size = CType(resources.GetObject("btOK.Size"), System.Drawing.Size)
        Me._btOK.Style.Alignment = System.Drawing.StringAlignment.Center
        Me._btOK.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me._btOK.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me._btOK.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me._btOK.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me._btOK.Style.ForeColor.Color = System.Drawing.Color.Black
        Me._btOK.Style.GradientAngle = 90
        Me._btOK.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me._btOK.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me._btOK.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me._btOK.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me._btOK.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me._btOK.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me._btOK.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me._btOK.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me._btOK.StyleMouseOver.GradientAngle = 90
        Me._btOK.TabIndex = CType(resources.GetObject("btOK.TabIndex"), Integer)
        Me._btOK.Text = resources.GetString("btOK.Text")
        Me._btOK.Visible = CType(resources.GetObject("btOK.Visible"), Boolean)
        '
        'pbBradeVo
        '
        Me._pbBradeVo.AccessibleDescription = resources.GetString("pbBradeVo.AccessibleDescription")
        Me._pbBradeVo.AccessibleName = resources.GetString("pbBradeVo.AccessibleName")
        Me._pbBradeVo.Anchor = CType(resources.GetObject("pbBradeVo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._pbBradeVo.BackgroundImage = CType(resources.GetObject("pbBradeVo.BackgroundImage"), System.Drawing.Image)
        Me._pbBradeVo.Cursor = System.Windows.Forms.Cursors.Hand
        Me._pbBradeVo.Dock = CType(resources.GetObject("pbBradeVo.Dock"), System.Windows.Forms.DockStyle)
        Me._pbBradeVo.Enabled = CType(resources.GetObject("pbBradeVo.Enabled"), Boolean)
        Me._pbBradeVo.Font = CType(resources.GetObject("pbBradeVo.Font"), System.Drawing.Font)
        Me._pbBradeVo.Image = CType(resources.GetObject("pbBradeVo.Image"), System.Drawing.Image)
        Me._pbBradeVo.ImeMode = CType(resources.GetObject("pbBradeVo.ImeMode"), System.Windows.Forms.ImeMode)
        Me._pbBradeVo.Location = CType(resources.GetObject("pbBradeVo.Location"), System.Drawing.Point)
        Me._pbBradeVo.Name = "pbBradeVo"
        Me._pbBradeVo.RightToLeft = CType(resources.GetObject("pbBradeVo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._pbBradeVo.Size = CType(resources.GetObject("pbBradeVo.Size"), System.Drawing.Size)
        Me._pbBradeVo.SizeMode = CType(resources.GetObject("pbBradeVo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me._pbBradeVo.TabIndex = CType(resources.GetObject("pbBradeVo.TabIndex"), Integer)
        Me._pbBradeVo.TabStop = False
        Me._pbBradeVo.Text = resources.GetString("pbBradeVo.Text")
        Me._pbBradeVo.Visible = CType(resources.GetObject("pbBradeVo.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'lSite
        '
        Me._lSite.AccessibleDescription = resources.GetString("lSite.AccessibleDescription")
        Me._lSite.AccessibleName = resources.GetString("lSite.AccessibleName")
        Me._lSite.Anchor = CType(resources.GetObject("lSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._lSite.AutoSize = CType(resources.GetObject("lSite.AutoSize"), Boolean)
        Me._lSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lSite.Dock = CType(resources.GetObject("lSite.Dock"), System.Windows.Forms.DockStyle)
        Me._lSite.Enabled = CType(resources.GetObject("lSite.Enabled"), Boolean)
        Me._lSite.Font = CType(resources.GetObject("lSite.Font"), System.Drawing.Font)
        Me._lSite.ForeColor = System.Drawing.Color.CornflowerBlue
        Me._lSite.Image = CType(resources.GetObject("lSite.Image"), System.Drawing.Image)
        Me._lSite.ImageAlign = CType(resources.GetObject("lSite.ImageAlign"), System.Drawing.ContentAlignment)
        Me._lSite.ImageIndex = CType(resources.GetObject("lSite.ImageIndex"), Integer)
        Me._lSite.ImeMode = CType(resources.GetObject("lSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me._lSite.Location = CType(resources.GetObject("lSite.Location"), System.Drawing.Point)
        Me._lSite.Name = "lSite"
        Me._lSite.RightToLeft = CType(resources.GetObject("lSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._lSite.Size = CType(resources.GetObject("lSite.Size"), System.Drawing.Size)
        Me._lSite.TabIndex = CType(resources.GetObject("lSite.TabIndex"), Integer)
        Me._lSite.Text = resources.GetString("lSite.Text")
        Me._lSite.TextAlign = CType(resources.GetObject("lSite.TextAlign"), System.Drawing.ContentAlignment)
        Me._lSite.Visible = CType(resources.GetObject("lSite.Visible"), Boolean)
        '
        'lDateAppli
        '
        Me._lDateAppli.AccessibleDescription = resources.GetString("lDateAppli.AccessibleDescription")
        Me._lDateAppli.AccessibleName = resources.GetString("lDateAppli.AccessibleName")
        Me._lDateAppli.Anchor = CType(resources.GetObject("lDateAppli.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._lDateAppli.AutoSize = CType(resources.GetObject("lDateAppli.AutoSize"), Boolean)
        Me._lDateAppli.Dock = CType(resources.GetObject("lDateAppli.Dock"), System.Windows.Forms.DockStyle)
        Me._lDateAppli.Enabled = CType(resources.GetObject("lDateAppli.Enabled"), Boolean)
        Me._lDateAppli.Font = CType(resources.GetObject("lDateAppli.Font"), System.Drawing.Font)
        Me._lDateAppli.ForeColor = System.Drawing.Color.CornflowerBlue
        Me._lDateAppli.Image = CType(resources.GetObject("lDateAppli.Image"), System.Drawing.Image)
        Me._lDateAppli.ImageAlign = CType(resources.GetObject("lDateAppli.ImageAlign"), System.Drawing.ContentAlignment)
        Me._lDateAppli.ImageIndex = CType(resources.GetObject("lDateAppli.ImageIndex"), Integer)
        Me._lDateAppli.ImeMode = CType(resources.GetObject("lDateAppli.ImeMode"), System.Windows.Forms.ImeMode)
        Me._lDateAppli.Location = CType(resources.GetObject("lDateAppli.Location"), System.Drawing.Point)
        Me._lDateAppli.Name = "lDateAppli"
        Me._lDateAppli.RightToLeft = CType(resources.GetObject("lDateAppli.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._lDateAppli.Size = CType(resources.GetObject("lDateAppli.Size"), System.Drawing.Size)
        Me._lDateAppli.TabIndex = CType(resources.GetObject("lDateAppli.TabIndex"), Integer)
        Me._lDateAppli.Text = resources.GetString("lDateAppli.Text")
        Me._lDateAppli.TextAlign = CType(resources.GetObject("lDateAppli.TextAlign"), System.Drawing.ContentAlignment)
        Me._lDateAppli.Visible = CType(resources.GetObject("lDateAppli.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleDescription = resources.GetString("PictureBox4.AccessibleDescription")
        Me.PictureBox4.AccessibleName = resources.GetString("PictureBox4.AccessibleName")
        Me.PictureBox4.Anchor = CType(resources.GetObject("PictureBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Dock = CType(resources.GetObject("PictureBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox4.Enabled = CType(resources.GetObject("PictureBox4.Enabled"), Boolean)
        Me.PictureBox4.Font = CType(resources.GetObject("PictureBox4.Font"), System.Drawing.Font)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = CType(resources.GetObject("PictureBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox4.Location = CType(resources.GetObject("PictureBox4.Location"), System.Drawing.Point)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.RightToLeft = CType(resources.GetObject("PictureBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox4.Size = CType(resources.GetObject("PictureBox4.Size"), System.Drawing.Size)
        Me.PictureBox4.SizeMode = CType(resources.GetObject("PictureBox4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox4.TabIndex = CType(resources.GetObject("PictureBox4.TabIndex"), Integer)
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Text = resources.GetString("PictureBox4.Text")
        Me.PictureBox4.Visible = CType(resources.GetObject("PictureBox4.Visible"), Boolean)
        '
        'fAboutShopping
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "fAboutShopping"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
