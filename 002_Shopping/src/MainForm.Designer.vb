Partial Class MainForm
    Inherits RootForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents BarManager As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents RightDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents TopDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents BottomDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents LeftDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents TabStrip As DevComponents.DotNetBar.TabStrip
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList32 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList24 As System.Windows.Forms.ImageList
    Friend Shadows WithEvents ContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents ModifyMenuItem As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.BarManager = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.BottomDockSite = New DevComponents.DotNetBar.DockSite
        Me.ImageList32 = New System.Windows.Forms.ImageList(Me.components)
        Me.LeftDockSite = New DevComponents.DotNetBar.DockSite
        Me.RightDockSite = New DevComponents.DotNetBar.DockSite
        Me.TopDockSite = New DevComponents.DotNetBar.DockSite
        Me.TabStrip = New DevComponents.DotNetBar.TabStrip
        Me.ContextMenu = New System.Windows.Forms.ContextMenu
        Me.ModifyMenuItem = New System.Windows.Forms.MenuItem
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList24 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'BarManager
        '
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.BarManager.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.BarManager.BottomDockSite = Me.BottomDockSite
        Me.BarManager.DefinitionName = ""
        Me.BarManager.DockingHintsEnabled = False
        Me.BarManager.Images = Me.ImageList32
        Me.BarManager.LeftDockSite = Me.LeftDockSite
        Me.BarManager.ParentForm = Me
        Me.BarManager.RightDockSite = Me.RightDockSite
        Me.BarManager.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.BarManager.TopDockSite = Me.TopDockSite
        '
        'barBottomDockSite
        '
        Me.BottomDockSite.AccessibleDescription = resources.GetString("barBottomDockSite.AccessibleDescription")
        Me.BottomDockSite.AccessibleName = resources.GetString("barBottomDockSite.AccessibleName")
        Me.BottomDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BottomDockSite.Anchor = CType(resources.GetObject("barBottomDockSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BottomDockSite.BackgroundImage = CType(resources.GetObject("barBottomDockSite.BackgroundImage"), System.Drawing.Image)
        Me.BottomDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.BottomDockSite.Dock = CType(resources.GetObject("barBottomDockSite.Dock"), System.Windows.Forms.DockStyle)
        Me.BottomDockSite.Enabled = CType(resources.GetObject("barBottomDockSite.Enabled"), Boolean)
        Me.BottomDockSite.Font = CType(resources.GetObject("barBottomDockSite.Font"), System.Drawing.Font)
        Me.BottomDockSite.ImeMode = CType(resources.GetObject("barBottomDockSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BottomDockSite.Location = CType(resources.GetObject("barBottomDockSite.Location"), System.Drawing.Point)
        Me.BottomDockSite.Name = "barBottomDockSite"
        Me.BottomDockSite.RightToLeft = CType(resources.GetObject("barBottomDockSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BottomDockSite.Size = CType(resources.GetObject("barBottomDockSite.Size"), System.Drawing.Size)
        Me.BottomDockSite.TabIndex = CType(resources.GetObject("barBottomDockSite.TabIndex"), Integer)
        Me.BottomDockSite.TabStop = False
        Me.BottomDockSite.Text = resources.GetString("barBottomDockSite.Text")
        Me.BottomDockSite.Visible = CType(resources.GetObject("barBottomDockSite.Visible"), Boolean)
        '
        'ImageList32
        '
        Me.ImageList32.ImageSize = CType(resources.GetObject("ImageList32.ImageSize"), System.Drawing.Size)
        Me.ImageList32.ImageStream = CType(resources.GetObject("ImageList32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList32.TransparentColor = System.Drawing.Color.Transparent
        '
        'barLeftDockSite
        '
        Me.LeftDockSite.AccessibleDescription = resources.GetString("barLeftDockSite.AccessibleDescription")
        Me.LeftDockSite.AccessibleName = resources.GetString("barLeftDockSite.AccessibleName")
        Me.LeftDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.LeftDockSite.Anchor = CType(resources.GetObject("barLeftDockSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LeftDockSite.BackgroundImage = CType(resources.GetObject("barLeftDockSite.BackgroundImage"), System.Drawing.Image)
        Me.LeftDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.LeftDockSite.Dock = CType(resources.GetObject("barLeftDockSite.Dock"), System.Windows.Forms.DockStyle)
        Me.LeftDockSite.Enabled = CType(resources.GetObject("barLeftDockSite.Enabled"), Boolean)
        Me.LeftDockSite.Font = CType(resources.GetObject("barLeftDockSite.Font"), System.Drawing.Font)
        Me.LeftDockSite.ImeMode = CType(resources.GetObject("barLeftDockSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LeftDockSite.Location = CType(resources.GetObject("barLeftDockSite.Location"), System.Drawing.Point)
        Me.LeftDockSite.Name = "barLeftDockSite"
        Me.LeftDockSite.RightToLeft = CType(resources.GetObject("barLeftDockSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LeftDockSite.Size = CType(resources.GetObject("barLeftDockSite.Size"), System.Drawing.Size)
        Me.LeftDockSite.TabIndex = CType(resources.GetObject("barLeftDockSite.TabIndex"), Integer)
        Me.LeftDockSite.TabStop = False
        Me.LeftDockSite.Text = resources.GetString("barLeftDockSite.Text")
        Me.LeftDockSite.Visible = CType(resources.GetObject("barLeftDockSite.Visible"), Boolean)
        '
        'barRightDockSite
        '
        Me.RightDockSite.AccessibleDescription = resources.GetString("barRightDockSite.AccessibleDescription")
        Me.RightDockSite.AccessibleName = resources.GetString("barRightDockSite.AccessibleName")
        Me.RightDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.RightDockSite.Anchor = CType(resources.GetObject("barRightDockSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RightDockSite.BackgroundImage = CType(resources.GetObject("barRightDockSite.BackgroundImage"), System.Drawing.Image)
        Me.RightDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.RightDockSite.Dock = CType(resources.GetObject("barRightDockSite.Dock"), System.Windows.Forms.DockStyle)
        Me.RightDockSite.Enabled = CType(resources.GetObject("barRightDockSite.Enabled"), Boolean)
        Me.RightDockSite.Font = CType(resources.GetObject("barRightDockSite.Font"), System.Drawing.Font)
        Me.RightDockSite.ImeMode = CType(resources.GetObject("barRightDockSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RightDockSite.Location = CType(resources.GetObject("barRightDockSite.Location"), System.Drawing.Point)
        Me.RightDockSite.Name = "barRightDockSite"
        Me.RightDockSite.RightToLeft = CType(resources.GetObject("barRightDockSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RightDockSite.Size = CType(resources.GetObject("barRightDockSite.Size"), System.Drawing.Size)
        Me.RightDockSite.TabIndex = CType(resources.GetObject("barRightDockSite.TabIndex"), Integer)
        Me.RightDockSite.TabStop = False
        Me.RightDockSite.Text = resources.GetString("barRightDockSite.Text")
        Me.RightDockSite.Visible = CType(resources.GetObject("barRightDockSite.Visible"), Boolean)
        '
        'barTopDockSite
        '
        Me.TopDockSite.AccessibleDescription = resources.GetString("barTopDockSite.AccessibleDescription")
        Me.TopDockSite.AccessibleName = resources.GetString("barTopDockSite.AccessibleName")
        Me.TopDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.TopDockSite.Anchor = CType(resources.GetObject("barTopDockSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TopDockSite.BackgroundImage = CType(resources.GetObject("barTopDockSite.BackgroundImage"), System.Drawing.Image)
        Me.TopDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.TopDockSite.Dock = CType(resources.GetObject("barTopDockSite.Dock"), System.Windows.Forms.DockStyle)
        Me.TopDockSite.Enabled = CType(resources.GetObject("barTopDockSite.Enabled"), Boolean)
        Me.TopDockSite.Font = CType(resources.GetObject("barTopDockSite.Font"), System.Drawing.Font)
        Me.TopDockSite.ImeMode = CType(resources.GetObject("barTopDockSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TopDockSite.Location = CType(resources.GetObject("barTopDockSite.Location"), System.Drawing.Point)
        Me.TopDockSite.Name = "barTopDockSite"
        Me.TopDockSite.RightToLeft = CType(resources.GetObject("barTopDockSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TopDockSite.Size = CType(resources.GetObject("barTopDockSite.Size"), System.Drawing.Size)
        Me.TopDockSite.TabIndex = CType(resources.GetObject("barTopDockSite.TabIndex"), Integer)
        Me.TopDockSite.TabStop = False
        Me.TopDockSite.Text = resources.GetString("barTopDockSite.Text")
        Me.TopDockSite.Visible = CType(resources.GetObject("barTopDockSite.Visible"), Boolean)
        '
        'TabStrip1
        '
        Me.TabStrip.AccessibleDescription = resources.GetString("TabStrip1.AccessibleDescription")
        Me.TabStrip.AccessibleName = resources.GetString("TabStrip1.AccessibleName")
        Me.TabStrip.Anchor = CType(resources.GetObject("TabStrip1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabStrip.AutoHideSystemBox = True
        Me.TabStrip.BackgroundImage = CType(resources.GetObject("TabStrip1.BackgroundImage"), System.Drawing.Image)
        Me.TabStrip.CanReorderTabs = True
        Me.TabStrip.CloseButtonVisible = True
        Me.TabStrip.ColorScheme.TabBackground = System.Drawing.Color.LightSteelBlue
        Me.TabStrip.ColorScheme.TabBackground2 = System.Drawing.Color.SteelBlue
        Me.TabStrip.ColorScheme.TabItemHotBackground = System.Drawing.Color.AliceBlue
        Me.TabStrip.ColorScheme.TabItemHotBackground2 = System.Drawing.Color.SteelBlue
        Me.TabStrip.ColorScheme.TabItemHotText = System.Drawing.Color.White
        Me.TabStrip.ColorScheme.TabItemSelectedBackground = System.Drawing.Color.Orange
        Me.TabStrip.ColorScheme.TabItemSelectedBackground2 = System.Drawing.Color.Moccasin
        Me.TabStrip.ContextMenu = Me.ContextMenu
        Me.TabStrip.Dock = CType(resources.GetObject("TabStrip1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabStrip.Enabled = CType(resources.GetObject("TabStrip1.Enabled"), Boolean)
        Me.TabStrip.Font = CType(resources.GetObject("TabStrip1.Font"), System.Drawing.Font)
        Me.TabStrip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabStrip.ImeMode = CType(resources.GetObject("TabStrip1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabStrip.Location = CType(resources.GetObject("TabStrip1.Location"), System.Drawing.Point)
        Me.TabStrip.MdiTabbedDocuments = True
        Me.TabStrip.Name = "TabStrip1"
        Me.TabStrip.RightToLeft = CType(resources.GetObject("TabStrip1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabStrip.SelectedTab = Nothing
        Me.TabStrip.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStrip.Size = CType(resources.GetObject("TabStrip1.Size"), System.Drawing.Size)
        Me.TabStrip.Style = DevComponents.DotNetBar.eTabStripStyle.SimulatedTheme
        Me.TabStrip.TabIndex = CType(resources.GetObject("TabStrip1.TabIndex"), Integer)
        Me.TabStrip.Text = resources.GetString("TabStrip1.Text")
        Me.TabStrip.VariableTabWidth = False
        Me.TabStrip.Visible = CType(resources.GetObject("TabStrip1.Visible"), Boolean)
        '
        'ContextMenu1
        '
        Me.ContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ModifyMenuItem})
        Me.ContextMenu.RightToLeft = CType(resources.GetObject("ContextMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuModifyNom
        '
        Me.ModifyMenuItem.Enabled = CType(resources.GetObject("MenuModifyNom.Enabled"), Boolean)
        Me.ModifyMenuItem.Index = 0
        Me.ModifyMenuItem.Shortcut = CType(resources.GetObject("MenuModifyNom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.ModifyMenuItem.ShowShortcut = CType(resources.GetObject("MenuModifyNom.ShowShortcut"), Boolean)
        Me.ModifyMenuItem.Text = resources.GetString("MenuModifyNom.Text")
        Me.ModifyMenuItem.Visible = CType(resources.GetObject("MenuModifyNom.Visible"), Boolean)
        '
        'OpenFileDialog1
        '
        Me.OpenDialog.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenDialog.Title = resources.GetString("OpenFileDialog1.Title")
        '
        'SaveFileDialog1
        '
        Me.SaveDialog.Filter = resources.GetString("SaveFileDialog1.Filter")
        Me.SaveDialog.Title = resources.GetString("SaveFileDialog1.Title")
        '
        'FolderBrowserDialog1
        '
        Me.FolderDialog.Description = resources.GetString("FolderBrowserDialog1.Description")
        Me.FolderDialog.SelectedPath = resources.GetString("FolderBrowserDialog1.SelectedPath")
        '
        'ImageList16
        '
        Me.ImageList16.ImageSize = CType(resources.GetObject("ImageList16.ImageSize"), System.Drawing.Size)
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList24
        '
        Me.ImageList24.ImageSize = CType(resources.GetObject("ImageList24.ImageSize"), System.Drawing.Size)
        Me.ImageList24.ImageStream = CType(resources.GetObject("ImageList24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList24.TransparentColor = System.Drawing.Color.Transparent
        '
        'fMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabStrip)
        Me.Controls.Add(Me.LeftDockSite)
        Me.Controls.Add(Me.RightDockSite)
        Me.Controls.Add(Me.TopDockSite)
        Me.Controls.Add(Me.BottomDockSite)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IsMdiContainer = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "fMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
