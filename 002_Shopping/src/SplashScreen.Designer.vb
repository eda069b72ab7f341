Imports Shopping.RootForm
Partial Class SplashScreen
    Inherits RootForm

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SplashScreen))
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.ShoppingEnPictureBox = New System.Windows.Forms.PictureBox
        Me.BannerPictureBox = New System.Windows.Forms.PictureBox
        Me.BottomPanel = New System.Windows.Forms.Panel
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.CheckingFrPictureBox = New System.Windows.Forms.PictureBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.DoYourListPictureBox = New System.Windows.Forms.PictureBox
        Me.ShoppingFrPictureBox = New System.Windows.Forms.PictureBox
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.SiteLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.CheckingEnPictureBox = New System.Windows.Forms.PictureBox
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.MainPanel.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.MainPanel.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.MainPanel.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.MainPanel.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.MainPanel.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.MainPanel.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.ShoppingEnPictureBox)
        Me.MainPanel.Controls.Add(Me.BannerPictureBox)
        Me.MainPanel.Controls.Add(Me.BottomPanel)
        Me.MainPanel.Controls.Add(Me.EmailLabel)
        Me.MainPanel.Controls.Add(Me.CheckingFrPictureBox)
        Me.MainPanel.Controls.Add(Me.NameLabel)
        Me.MainPanel.Controls.Add(Me.DoYourListPictureBox)
        Me.MainPanel.Controls.Add(Me.ShoppingFrPictureBox)
        Me.MainPanel.Controls.Add(Me.LogoPictureBox)
        Me.MainPanel.Controls.Add(Me.SiteLabel)
        Me.MainPanel.Controls.Add(Me.DateLabel)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.DescriptionLabel)
        Me.MainPanel.Controls.Add(Me.ContactLabel)
        Me.MainPanel.Controls.Add(Me.FooterLabel)
        Me.MainPanel.Controls.Add(Me.CheckingEnPictureBox)
        Me.MainPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainPanel.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.MainPanel.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.MainPanel.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.MainPanel.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MainPanel.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MainPanel.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.MainPanel.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.MainPanel.Text = resources.GetString("Panel1.Text")
        Me.MainPanel.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'pbShoppingEn
        '
        Me.ShoppingEnPictureBox.AccessibleDescription = resources.GetString("pbShoppingEn.AccessibleDescription")
        Me.ShoppingEnPictureBox.AccessibleName = resources.GetString("pbShoppingEn.AccessibleName")
        Me.ShoppingEnPictureBox.Anchor = CType(resources.GetObject("pbShoppingEn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ShoppingEnPictureBox.BackgroundImage = CType(resources.GetObject("pbShoppingEn.BackgroundImage"), System.Drawing.Image)
        Me.ShoppingEnPictureBox.Dock = CType(resources.GetObject("pbShoppingEn.Dock"), System.Windows.Forms.DockStyle)
        Me.ShoppingEnPictureBox.Enabled = CType(resources.GetObject("pbShoppingEn.Enabled"), Boolean)
        Me.ShoppingEnPictureBox.Font = CType(resources.GetObject("pbShoppingEn.Font"), System.Drawing.Font)
        Me.ShoppingEnPictureBox.Image = CType(resources.GetObject("pbShoppingEn.Image"), System.Drawing.Image)
        Me.ShoppingEnPictureBox.ImeMode = CType(resources.GetObject("pbShoppingEn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ShoppingEnPictureBox.Location = CType(resources.GetObject("pbShoppingEn.Location"), System.Drawing.Point)
        Me.ShoppingEnPictureBox.Name = "pbShoppingEn"
        Me.ShoppingEnPictureBox.RightToLeft = CType(resources.GetObject("pbShoppingEn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShoppingEnPictureBox.Size = CType(resources.GetObject("pbShoppingEn.Size"), System.Drawing.Size)
        Me.ShoppingEnPictureBox.SizeMode = CType(resources.GetObject("pbShoppingEn.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.ShoppingEnPictureBox.TabIndex = CType(resources.GetObject("pbShoppingEn.TabIndex"), Integer)
        Me.ShoppingEnPictureBox.TabStop = False
        Me.ShoppingEnPictureBox.Text = resources.GetString("pbShoppingEn.Text")
        Me.ShoppingEnPictureBox.Visible = CType(resources.GetObject("pbShoppingEn.Visible"), Boolean)
        '
        'PictureBox4
        '
        Me.BannerPictureBox.AccessibleDescription = resources.GetString("PictureBox4.AccessibleDescription")
        Me.BannerPictureBox.AccessibleName = resources.GetString("PictureBox4.AccessibleName")
        Me.BannerPictureBox.Anchor = CType(resources.GetObject("PictureBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BannerPictureBox.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.BannerPictureBox.Dock = CType(resources.GetObject("PictureBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.BannerPictureBox.Enabled = CType(resources.GetObject("PictureBox4.Enabled"), Boolean)
        Me.BannerPictureBox.Font = CType(resources.GetObject("PictureBox4.Font"), System.Drawing.Font)
        Me.BannerPictureBox.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.BannerPictureBox.ImeMode = CType(resources.GetObject("PictureBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BannerPictureBox.Location = CType(resources.GetObject("PictureBox4.Location"), System.Drawing.Point)
        Me.BannerPictureBox.Name = "PictureBox4"
        Me.BannerPictureBox.RightToLeft = CType(resources.GetObject("PictureBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BannerPictureBox.Size = CType(resources.GetObject("PictureBox4.Size"), System.Drawing.Size)
        Me.BannerPictureBox.SizeMode = CType(resources.GetObject("PictureBox4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.BannerPictureBox.TabIndex = CType(resources.GetObject("PictureBox4.TabIndex"), Integer)
        Me.BannerPictureBox.TabStop = False
        Me.BannerPictureBox.Text = resources.GetString("PictureBox4.Text")
        Me.BannerPictureBox.Visible = CType(resources.GetObject("PictureBox4.Visible"), Boolean)
        '
        'Panel2
        '
        Me.BottomPanel.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.BottomPanel.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.BottomPanel.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BottomPanel.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.BottomPanel.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.BottomPanel.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(202, Byte), CType(214, Byte), CType(225, Byte))
        Me.BottomPanel.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.BottomPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BottomPanel.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.BottomPanel.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.BottomPanel.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.BottomPanel.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BottomPanel.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.BottomPanel.Name = "Panel2"
        Me.BottomPanel.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BottomPanel.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.BottomPanel.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.BottomPanel.Text = resources.GetString("Panel2.Text")
        Me.BottomPanel.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'lEmail
        '
        Me.EmailLabel.AccessibleDescription = resources.GetString("lEmail.AccessibleDescription")
        Me.EmailLabel.AccessibleName = resources.GetString("lEmail.AccessibleName")
        Me.EmailLabel.Anchor = CType(resources.GetObject("lEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.EmailLabel.AutoSize = CType(resources.GetObject("lEmail.AutoSize"), Boolean)
        Me.EmailLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmailLabel.Dock = CType(resources.GetObject("lEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.EmailLabel.Enabled = CType(resources.GetObject("lEmail.Enabled"), Boolean)
        Me.EmailLabel.Font = CType(resources.GetObject("lEmail.Font"), System.Drawing.Font)
        Me.EmailLabel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.EmailLabel.Image = CType(resources.GetObject("lEmail.Image"), System.Drawing.Image)
        Me.EmailLabel.ImageAlign = CType(resources.GetObject("lEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.EmailLabel.ImageIndex = CType(resources.GetObject("lEmail.ImageIndex"), Integer)
        Me.EmailLabel.ImeMode = CType(resources.GetObject("lEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.EmailLabel.Location = CType(resources.GetObject("lEmail.Location"), System.Drawing.Point)
        Me.EmailLabel.Name = "lEmail"
        Me.EmailLabel.RightToLeft = CType(resources.GetObject("lEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.EmailLabel.Size = CType(resources.GetObject("lEmail.Size"), System.Drawing.Size)
        Me.EmailLabel.TabIndex = CType(resources.GetObject("lEmail.TabIndex"), Integer)
        Me.EmailLabel.Text = resources.GetString("lEmail.Text")
        Me.EmailLabel.TextAlign = CType(resources.GetObject("lEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me.EmailLabel.Visible = CType(resources.GetObject("lEmail.Visible"), Boolean)
        '
        'pbCheckingFr
        '
        Me.CheckingFrPictureBox.AccessibleDescription = resources.GetString("pbCheckingFr.AccessibleDescription")
        Me.CheckingFrPictureBox.AccessibleName = resources.GetString("pbCheckingFr.AccessibleName")
        Me.CheckingFrPictureBox.Anchor = CType(resources.GetObject("pbCheckingFr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckingFrPictureBox.BackgroundImage = CType(resources.GetObject("pbCheckingFr.BackgroundImage"), System.Drawing.Image)
        Me.CheckingFrPictureBox.Dock = CType(resources.GetObject("pbCheckingFr.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckingFrPictureBox.Enabled = CType(resources.GetObject("pbCheckingFr.Enabled"), Boolean)
        Me.CheckingFrPictureBox.Font = CType(resources.GetObject("pbCheckingFr.Font"), System.Drawing.Font)
        Me.CheckingFrPictureBox.Image = CType(resources.GetObject("pbCheckingFr.Image"), System.Drawing.Image)
        Me.CheckingFrPictureBox.ImeMode = CType(resources.GetObject("pbCheckingFr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckingFrPictureBox.Location = CType(resources.GetObject("pbCheckingFr.Location"), System.Drawing.Point)
        Me.CheckingFrPictureBox.Name = "pbCheckingFr"
        Me.CheckingFrPictureBox.RightToLeft = CType(resources.GetObject("pbCheckingFr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckingFrPictureBox.Size = CType(resources.GetObject("pbCheckingFr.Size"), System.Drawing.Size)
        Me.CheckingFrPictureBox.SizeMode = CType(resources.GetObject("pbCheckingFr.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.CheckingFrPictureBox.TabIndex = CType(resources.GetObject("pbCheckingFr.TabIndex"), Integer)
        Me.CheckingFrPictureBox.TabStop = False
        Me.CheckingFrPictureBox.Text = resources.GetString("pbCheckingFr.Text")
        Me.CheckingFrPictureBox.Visible = CType(resources.GetObject("pbCheckingFr.Visible"), Boolean)
        '
        'lNomAppli
        '
        Me.NameLabel.AccessibleDescription = resources.GetString("lNomAppli.AccessibleDescription")
        Me.NameLabel.AccessibleName = resources.GetString("lNomAppli.AccessibleName")
        Me.NameLabel.Anchor = CType(resources.GetObject("lNomAppli.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NameLabel.AutoSize = CType(resources.GetObject("lNomAppli.AutoSize"), Boolean)
        Me.NameLabel.Dock = CType(resources.GetObject("lNomAppli.Dock"), System.Windows.Forms.DockStyle)
        Me.NameLabel.Enabled = CType(resources.GetObject("lNomAppli.Enabled"), Boolean)
        Me.NameLabel.Font = CType(resources.GetObject("lNomAppli.Font"), System.Drawing.Font)
        Me.NameLabel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.NameLabel.Image = CType(resources.GetObject("lNomAppli.Image"), System.Drawing.Image)
        Me.NameLabel.ImageAlign = CType(resources.GetObject("lNomAppli.ImageAlign"), System.Drawing.ContentAlignment)
        Me.NameLabel.ImageIndex = CType(resources.GetObject("lNomAppli.ImageIndex"), Integer)
        Me.NameLabel.ImeMode = CType(resources.GetObject("lNomAppli.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NameLabel.Location = CType(resources.GetObject("lNomAppli.Location"), System.Drawing.Point)
        Me.NameLabel.Name = "lNomAppli"
        Me.NameLabel.RightToLeft = CType(resources.GetObject("lNomAppli.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NameLabel.Size = CType(resources.GetObject("lNomAppli.Size"), System.Drawing.Size)
        Me.NameLabel.TabIndex = CType(resources.GetObject("lNomAppli.TabIndex"), Integer)
        Me.NameLabel.Text = resources.GetString("lNomAppli.Text")
        Me.NameLabel.TextAlign = CType(resources.GetObject("lNomAppli.TextAlign"), System.Drawing.ContentAlignment)
        Me.NameLabel.Visible = CType(resources.GetObject("lNomAppli.Visible"), Boolean)
        '
        'pbDoYourList
        '
        Me.DoYourListPictureBox.AccessibleDescription = resources.GetString("pbDoYourList.AccessibleDescription")
        Me.DoYourListPictureBox.AccessibleName = resources.GetString("pbDoYourList.AccessibleName")
        Me.DoYourListPictureBox.Anchor = CType(resources.GetObject("pbDoYourList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DoYourListPictureBox.BackgroundImage = CType(resources.GetObject("pbDoYourList.BackgroundImage"), System.Drawing.Image)
        Me.DoYourListPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoYourListPictureBox.Dock = CType(resources.GetObject("pbDoYourList.Dock"), System.Windows.Forms.DockStyle)
        Me.DoYourListPictureBox.Enabled = CType(resources.GetObject("pbDoYourList.Enabled"), Boolean)
        Me.DoYourListPictureBox.Font = CType(resources.GetObject("pbDoYourList.Font"), System.Drawing.Font)
        Me.DoYourListPictureBox.Image = CType(resources.GetObject("pbDoYourList.Image"), System.Drawing.Image)
        Me.DoYourListPictureBox.ImeMode = CType(resources.GetObject("pbDoYourList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DoYourListPictureBox.Location = CType(resources.GetObject("pbDoYourList.Location"), System.Drawing.Point)
        Me.DoYourListPictureBox.Name = "pbDoYourList"
        Me.DoYourListPictureBox.RightToLeft = CType(resources.GetObject("pbDoYourList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DoYourListPictureBox.Size = CType(resources.GetObject("pbDoYourList.Size"), System.Drawing.Size)
        Me.DoYourListPictureBox.SizeMode = CType(resources.GetObject("pbDoYourList.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.DoYourListPictureBox.TabIndex = CType(resources.GetObject("pbDoYourList.TabIndex"), Integer)
        Me.DoYourListPictureBox.TabStop = False
        Me.DoYourListPictureBox.Text = resources.GetString("pbDoYourList.Text")
        Me.DoYourListPictureBox.Visible = CType(resources.GetObject("pbDoYourList.Visible"), Boolean)
        '
        'pbShoppingFr
        '
        Me.ShoppingFrPictureBox.AccessibleDescription = resources.GetString("pbShoppingFr.AccessibleDescription")
        Me.ShoppingFrPictureBox.AccessibleName = resources.GetString("pbShoppingFr.AccessibleName")
        Me.ShoppingFrPictureBox.Anchor = CType(resources.GetObject("pbShoppingFr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ShoppingFrPictureBox.BackgroundImage = CType(resources.GetObject("pbShoppingFr.BackgroundImage"), System.Drawing.Image)
        Me.ShoppingFrPictureBox.Dock = CType(resources.GetObject("pbShoppingFr.Dock"), System.Windows.Forms.DockStyle)
        Me.ShoppingFrPictureBox.Enabled = CType(resources.GetObject("pbShoppingFr.Enabled"), Boolean)
        Me.ShoppingFrPictureBox.Font = CType(resources.GetObject("pbShoppingFr.Font"), System.Drawing.Font)
        Me.ShoppingFrPictureBox.Image = CType(resources.GetObject("pbShoppingFr.Image"), System.Drawing.Image)
        Me.ShoppingFrPictureBox.ImeMode = CType(resources.GetObject("pbShoppingFr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ShoppingFrPictureBox.Location = CType(resources.GetObject("pbShoppingFr.Location"), System.Drawing.Point)
        Me.ShoppingFrPictureBox.Name = "pbShoppingFr"
        Me.ShoppingFrPictureBox.RightToLeft = CType(resources.GetObject("pbShoppingFr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShoppingFrPictureBox.Size = CType(resources.GetObject("pbShoppingFr.Size"), System.Drawing.Size)
        Me.ShoppingFrPictureBox.SizeMode = CType(resources.GetObject("pbShoppingFr.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.ShoppingFrPictureBox.TabIndex = CType(resources.GetObject("pbShoppingFr.TabIndex"), Integer)
        Me.ShoppingFrPictureBox.TabStop = False
        Me.ShoppingFrPictureBox.Text = resources.GetString("pbShoppingFr.Text")
        Me.ShoppingFrPictureBox.Visible = CType(resources.GetObject("pbShoppingFr.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.LogoPictureBox.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.LogoPictureBox.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.LogoPictureBox.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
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
        'lSite
        '
        Me.SiteLabel.AccessibleDescription = resources.GetString("lSite.AccessibleDescription")
        Me.SiteLabel.AccessibleName = resources.GetString("lSite.AccessibleName")
        Me.SiteLabel.Anchor = CType(resources.GetObject("lSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SiteLabel.AutoSize = CType(resources.GetObject("lSite.AutoSize"), Boolean)
        Me.SiteLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SiteLabel.Dock = CType(resources.GetObject("lSite.Dock"), System.Windows.Forms.DockStyle)
        Me.SiteLabel.Enabled = CType(resources.GetObject("lSite.Enabled"), Boolean)
        Me.SiteLabel.Font = CType(resources.GetObject("lSite.Font"), System.Drawing.Font)
        Me.SiteLabel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.SiteLabel.Image = CType(resources.GetObject("lSite.Image"), System.Drawing.Image)
        Me.SiteLabel.ImageAlign = CType(resources.GetObject("lSite.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SiteLabel.ImageIndex = CType(resources.GetObject("lSite.ImageIndex"), Integer)
        Me.SiteLabel.ImeMode = CType(resources.GetObject("lSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SiteLabel.Location = CType(resources.GetObject("lSite.Location"), System.Drawing.Point)
        Me.SiteLabel.Name = "lSite"
        Me.SiteLabel.RightToLeft = CType(resources.GetObject("lSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SiteLabel.Size = CType(resources.GetObject("lSite.Size"), System.Drawing.Size)
        Me.SiteLabel.TabIndex = CType(resources.GetObject("lSite.TabIndex"), Integer)
        Me.SiteLabel.Text = resources.GetString("lSite.Text")
        Me.SiteLabel.TextAlign = CType(resources.GetObject("lSite.TextAlign"), System.Drawing.ContentAlignment)
        Me.SiteLabel.Visible = CType(resources.GetObject("lSite.Visible"), Boolean)
        '
        'lDateAppli
        '
        Me.DateLabel.AccessibleDescription = resources.GetString("lDateAppli.AccessibleDescription")
        Me.DateLabel.AccessibleName = resources.GetString("lDateAppli.AccessibleName")
        Me.DateLabel.Anchor = CType(resources.GetObject("lDateAppli.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateLabel.AutoSize = CType(resources.GetObject("lDateAppli.AutoSize"), Boolean)
        Me.DateLabel.Dock = CType(resources.GetObject("lDateAppli.Dock"), System.Windows.Forms.DockStyle)
        Me.DateLabel.Enabled = CType(resources.GetObject("lDateAppli.Enabled"), Boolean)
        Me.DateLabel.Font = CType(resources.GetObject("lDateAppli.Font"), System.Drawing.Font)
        Me.DateLabel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DateLabel.Image = CType(resources.GetObject("lDateAppli.Image"), System.Drawing.Image)
        Me.DateLabel.ImageAlign = CType(resources.GetObject("lDateAppli.ImageAlign"), System.Drawing.ContentAlignment)
        Me.DateLabel.ImageIndex = CType(resources.GetObject("lDateAppli.ImageIndex"), Integer)
        Me.DateLabel.ImeMode = CType(resources.GetObject("lDateAppli.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateLabel.Location = CType(resources.GetObject("lDateAppli.Location"), System.Drawing.Point)
        Me.DateLabel.Name = "lDateAppli"
        Me.DateLabel.RightToLeft = CType(resources.GetObject("lDateAppli.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateLabel.Size = CType(resources.GetObject("lDateAppli.Size"), System.Drawing.Size)
        Me.DateLabel.TabIndex = CType(resources.GetObject("lDateAppli.TabIndex"), Integer)
        Me.DateLabel.Text = resources.GetString("lDateAppli.Text")
        Me.DateLabel.TextAlign = CType(resources.GetObject("lDateAppli.TextAlign"), System.Drawing.ContentAlignment)
        Me.DateLabel.Visible = CType(resources.GetObject("lDateAppli.Visible"), Boolean)
        '
        'Label1
        '
        Me.TitleLabel.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.TitleLabel.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.TitleLabel.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.TitleLabel.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.TitleLabel.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.TitleLabel.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.TitleLabel.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TitleLabel.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.TitleLabel.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TitleLabel.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TitleLabel.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.TitleLabel.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.TitleLabel.Text = resources.GetString("Label1.Text")
        Me.TitleLabel.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.TitleLabel.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.DescriptionLabel.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.DescriptionLabel.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.DescriptionLabel.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DescriptionLabel.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.DescriptionLabel.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.DescriptionLabel.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.DescriptionLabel.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DescriptionLabel.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.DescriptionLabel.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.DescriptionLabel.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.DescriptionLabel.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DescriptionLabel.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.DescriptionLabel.Name = "Label2"
        Me.DescriptionLabel.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DescriptionLabel.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.DescriptionLabel.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.DescriptionLabel.Text = resources.GetString("Label2.Text")
        Me.DescriptionLabel.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.DescriptionLabel.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label5
        '
        Me.ContactLabel.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.ContactLabel.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.ContactLabel.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ContactLabel.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.ContactLabel.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.ContactLabel.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.ContactLabel.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.ContactLabel.ForeColor = System.Drawing.Color.Black
        Me.ContactLabel.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.ContactLabel.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ContactLabel.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.ContactLabel.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ContactLabel.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.ContactLabel.Name = "Label5"
        Me.ContactLabel.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ContactLabel.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.ContactLabel.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.ContactLabel.Text = resources.GetString("Label5.Text")
        Me.ContactLabel.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ContactLabel.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.FooterLabel.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.FooterLabel.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.FooterLabel.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FooterLabel.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.FooterLabel.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.FooterLabel.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.FooterLabel.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.FooterLabel.ForeColor = System.Drawing.Color.Black
        Me.FooterLabel.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.FooterLabel.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.FooterLabel.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.FooterLabel.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FooterLabel.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.FooterLabel.Name = "Label6"
        Me.FooterLabel.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FooterLabel.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.FooterLabel.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.FooterLabel.Text = resources.GetString("Label6.Text")
        Me.FooterLabel.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.FooterLabel.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'pbCheckingEn
        '
        Me.CheckingEnPictureBox.AccessibleDescription = resources.GetString("pbCheckingEn.AccessibleDescription")
        Me.CheckingEnPictureBox.AccessibleName = resources.GetString("pbCheckingEn.AccessibleName")
        Me.CheckingEnPictureBox.Anchor = CType(resources.GetObject("pbCheckingEn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckingEnPictureBox.BackgroundImage = CType(resources.GetObject("pbCheckingEn.BackgroundImage"), System.Drawing.Image)
        Me.CheckingEnPictureBox.Dock = CType(resources.GetObject("pbCheckingEn.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckingEnPictureBox.Enabled = CType(resources.GetObject("pbCheckingEn.Enabled"), Boolean)
        Me.CheckingEnPictureBox.Font = CType(resources.GetObject("pbCheckingEn.Font"), System.Drawing.Font)
        Me.CheckingEnPictureBox.Image = CType(resources.GetObject("pbCheckingEn.Image"), System.Drawing.Image)
        Me.CheckingEnPictureBox.ImeMode = CType(resources.GetObject("pbCheckingEn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckingEnPictureBox.Location = CType(resources.GetObject("pbCheckingEn.Location"), System.Drawing.Point)
        Me.CheckingEnPictureBox.Name = "pbCheckingEn"
        Me.CheckingEnPictureBox.RightToLeft = CType(resources.GetObject("pbCheckingEn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckingEnPictureBox.Size = CType(resources.GetObject("pbCheckingEn.Size"), System.Drawing.Size)
        Me.CheckingEnPictureBox.SizeMode = CType(resources.GetObject("pbCheckingEn.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.CheckingEnPictureBox.TabIndex = CType(resources.GetObject("pbCheckingEn.TabIndex"), Integer)
        Me.CheckingEnPictureBox.TabStop = False
        Me.CheckingEnPictureBox.Text = resources.GetString("pbCheckingEn.Text")
        Me.CheckingEnPictureBox.Visible = CType(resources.GetObject("pbCheckingEn.Visible"), Boolean)
        '
        'fSplashScreen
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
        Me.Controls.Add(Me.MainPanel)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "fSplashScreen"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DoYourListPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents SiteLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents BannerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CheckingFrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ShoppingEnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CheckingEnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ShoppingFrPictureBox As System.Windows.Forms.PictureBox

#End Region


End Class
