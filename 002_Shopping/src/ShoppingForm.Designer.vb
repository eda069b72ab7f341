Imports System.Drawing.Color
Imports VB = Microsoft.VisualBasic

Partial Public Class ShoppingForm
    Inherits RootForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ShoppingForm))
        Me.OptionsTabs = New System.Windows.Forms.TabControl
        Me.CategTab = New System.Windows.Forms.TabPage
        Me.NewCategButton = New DevComponents.DotNetBar.PanelEx
        Me.DeleteCategButton = New DevComponents.DotNetBar.PanelEx
        Me.CategListView = New System.Windows.Forms.ListView
        Me.CategNameHeader = New System.Windows.Forms.ColumnHeader
        Me.CategContextMenu = New System.Windows.Forms.ContextMenu
        Me.DeleteCategMenuItem = New System.Windows.Forms.MenuItem
        Me.EditCategMenuItem = New System.Windows.Forms.MenuItem
        Me.CategColorMenuItem = New System.Windows.Forms.MenuItem
        Me.NewCategMenuItem = New System.Windows.Forms.MenuItem
        Me.EditCategButton = New DevComponents.DotNetBar.PanelEx
        Me.CategColorButton = New DevComponents.DotNetBar.PanelEx
        Me.UnitTab = New System.Windows.Forms.TabPage
        Me.NewUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.DeleteUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.UnitListView = New System.Windows.Forms.ListView
        Me.UnitNameHeader = New System.Windows.Forms.ColumnHeader
        Me.UnitContextMenu = New System.Windows.Forms.ContextMenu
        Me.DeleteUnitMenuItem = New System.Windows.Forms.MenuItem
        Me.EditUnitMenuItem = New System.Windows.Forms.MenuItem
        Me.NewUnitMenuItem = New System.Windows.Forms.MenuItem
        Me.EditUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.FilesTab = New System.Windows.Forms.TabPage
        Me.Panel23 = New DevComponents.DotNetBar.PanelEx
        Me.SyncFolderButton = New DevComponents.DotNetBar.PanelEx
        Me.SaveFolderButton = New DevComponents.DotNetBar.PanelEx
        Me.SyncFolderLabel = New System.Windows.Forms.Label
        Me.FolderPathBox = New System.Windows.Forms.TextBox
        Me.SaveFolderLabel = New System.Windows.Forms.Label
        Me.ColorOkButton = New DevComponents.DotNetBar.PanelEx
        Me.ColorCancelButton = New DevComponents.DotNetBar.PanelEx
        Me.ColorPickerPanel = New DevComponents.DotNetBar.PanelEx
        Me.SaveFolderTextBox = New System.Windows.Forms.TextBox
        Me.ShopTab = New System.Windows.Forms.TabPage
        Me.MoveDownButton = New DevComponents.DotNetBar.PanelEx
        Me.MoveUpButton = New DevComponents.DotNetBar.PanelEx
        Me.CategOrderListView = New System.Windows.Forms.ListView
        Me.CategOrderHeader = New System.Windows.Forms.ColumnHeader
        Me.NewShopButton = New DevComponents.DotNetBar.PanelEx
        Me.DeleteShopButton = New DevComponents.DotNetBar.PanelEx
        Me.ShopListView = New System.Windows.Forms.ListView
        Me.ShopNameHeader = New System.Windows.Forms.ColumnHeader
        Me.EditShopButton = New DevComponents.DotNetBar.PanelEx
        Me.MiscTab = New System.Windows.Forms.TabPage
        Me.InternetPanel = New DevComponents.DotNetBar.PanelEx
        Me.InternetLabel = New System.Windows.Forms.Label
        Me.CheckInternetButton = New DevComponents.DotNetBar.PanelEx
        Me.UsedVersionLabel = New System.Windows.Forms.Label
        Me.CheckInternetBox = New System.Windows.Forms.CheckBox
        Me.Panel4 = New DevComponents.DotNetBar.PanelEx
        Me.Panel7 = New DevComponents.DotNetBar.PanelEx
        Me.Panel8 = New DevComponents.DotNetBar.PanelEx
        Me.AvailableVersionLabel = New System.Windows.Forms.Label
        Me.AvailableVersionValueLabel = New System.Windows.Forms.Label
        Me.UsedVersionValueLabel = New System.Windows.Forms.Label
        Me.StartupPanel = New DevComponents.DotNetBar.PanelEx
        Me.OpenLabel = New System.Windows.Forms.Label
        Me.NoListRadio = New System.Windows.Forms.RadioButton
        Me.NewListRadio = New System.Windows.Forms.RadioButton
        Me.LastListRadio = New System.Windows.Forms.RadioButton
        Me.Panel5 = New DevComponents.DotNetBar.PanelEx
        Me.Panel6 = New DevComponents.DotNetBar.PanelEx
        Me.Panel10 = New DevComponents.DotNetBar.PanelEx
        Me.FirstPanel = New DevComponents.DotNetBar.PanelEx
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
        Me.OkButton = New DevComponents.DotNetBar.PanelEx
        Me.ArticleSplitter = New System.Windows.Forms.Splitter
        Me.CancelButton = New DevComponents.DotNetBar.PanelEx
        Me.ApplyButton = New DevComponents.DotNetBar.PanelEx
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.OptionsTabs.SuspendLayout()
        Me.CategTab.SuspendLayout()
        Me.UnitTab.SuspendLayout()
        Me.FilesTab.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.ShopTab.SuspendLayout()
        Me.MiscTab.SuspendLayout()
        Me.InternetPanel.SuspendLayout()
        Me.StartupPanel.SuspendLayout()
        Me.FirstPanel.SuspendLayout()
        Me.SuspendLayout()
        'OptionsTabs
        Me.OptionsTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.OptionsTabs.Controls.Add(Me.CategTab)
        Me.OptionsTabs.Controls.Add(Me.UnitTab)
        Me.OptionsTabs.Controls.Add(Me.FilesTab)
        Me.OptionsTabs.Controls.Add(Me.ShopTab)
        Me.OptionsTabs.Controls.Add(Me.MiscTab)
        Me.OptionsTabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.OptionsTabs.ItemSize = New System.Drawing.Size(62, 21)
        Me.OptionsTabs.Location = New System.Drawing.Point(0, 0)
        Me.OptionsTabs.Name = "TabParam"
        Me.OptionsTabs.SelectedIndex = 0
        Me.OptionsTabs.Size = New System.Drawing.Size(402, 336)
        Me.OptionsTabs.TabIndex = 0
        'CategTab
        Me.CategTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategTab.Controls.Add(Me.NewCategButton)
        Me.CategTab.Controls.Add(Me.DeleteCategButton)
        Me.CategTab.Controls.Add(Me.CategListView)
        Me.CategTab.Controls.Add(Me.EditCategButton)
        Me.CategTab.Controls.Add(Me.CategColorButton)
        Me.CategTab.Location = New System.Drawing.Point(4, 25)
        Me.CategTab.Name = "TabCateg"
        Me.CategTab.Size = New System.Drawing.Size(394, 307)
        Me.CategTab.TabIndex = 0
        'NewCategButton
        Me.NewCategButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NewCategButton.Location = New System.Drawing.Point(290, 272)
        Me.NewCategButton.Name = "BtNouvCateg"
        Me.NewCategButton.Size = New System.Drawing.Size(88, 24)
        Me.NewCategButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewCategButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.NewCategButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewCategButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewCategButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.NewCategButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.NewCategButton.Style.GradientAngle = 90
        Me.NewCategButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.NewCategButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.NewCategButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.NewCategButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.NewCategButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.NewCategButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.NewCategButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewCategButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.NewCategButton.StyleMouseOver.GradientAngle = 90
        Me.NewCategButton.TabIndex = 8
        'DeleteCategButton
        Me.DeleteCategButton.Enabled = False
        Me.DeleteCategButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DeleteCategButton.Location = New System.Drawing.Point(290, 14)
        Me.DeleteCategButton.Name = "BtSuppCateg"
        Me.DeleteCategButton.Size = New System.Drawing.Size(88, 24)
        Me.DeleteCategButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteCategButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.DeleteCategButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteCategButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DeleteCategButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DeleteCategButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.DeleteCategButton.Style.GradientAngle = 90
        Me.DeleteCategButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteCategButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.DeleteCategButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.DeleteCategButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteCategButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteCategButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.DeleteCategButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteCategButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteCategButton.StyleMouseOver.GradientAngle = 90
        Me.DeleteCategButton.TabIndex = 6
        'CategListView
        Me.CategListView.BackColor = System.Drawing.SystemColors.Window
        Me.CategListView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CategNameHeader})
        Me.CategListView.ContextMenu = Me.CategContextMenu
        Me.CategListView.FullRowSelect = True
        Me.CategListView.GridLines = True
        Me.CategListView.HideSelection = False
        Me.CategListView.LabelEdit = True
        Me.CategListView.Location = New System.Drawing.Point(0, 0)
        Me.CategListView.MultiSelect = False
        Me.CategListView.Name = "LVEditCateg"
        Me.CategListView.Size = New System.Drawing.Size(280, 305)
        Me.CategListView.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.CategListView.TabIndex = 1
        Me.CategListView.View = System.Windows.Forms.View.Details
        'CategNameHeader
        Me.CategNameHeader.Width = 280
        'CategContextMenu
        Me.CategContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DeleteCategMenuItem, Me.EditCategMenuItem, Me.CategColorMenuItem, Me.NewCategMenuItem})
        'DeleteCategMenuItem
        Me.DeleteCategMenuItem.Index = 0
        Me.DeleteCategMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.DeleteCategMenuItem.Text = "Supprimer"
        'EditCategMenuItem
        Me.EditCategMenuItem.Index = 1
        Me.EditCategMenuItem.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.EditCategMenuItem.Text = "Modifier"
        'CategColorMenuItem
        Me.CategColorMenuItem.Index = 2
        Me.CategColorMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        Me.CategColorMenuItem.Text = "Couleur"
        'NewCategMenuItem
        Me.NewCategMenuItem.Index = 3
        Me.NewCategMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.NewCategMenuItem.Text = "Nouveau"
        'EditCategButton
        Me.EditCategButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EditCategButton.Location = New System.Drawing.Point(290, 54)
        Me.EditCategButton.Name = "BtEditCateg"
        Me.EditCategButton.Size = New System.Drawing.Size(88, 24)
        Me.EditCategButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.EditCategButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.EditCategButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditCategButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.EditCategButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.EditCategButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.EditCategButton.Style.GradientAngle = 90
        Me.EditCategButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.EditCategButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.EditCategButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.EditCategButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.EditCategButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.EditCategButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.EditCategButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditCategButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.EditCategButton.StyleMouseOver.GradientAngle = 90
        Me.EditCategButton.TabIndex = 6
        'CategColorButton
        Me.CategColorButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CategColorButton.Location = New System.Drawing.Point(290, 94)
        Me.CategColorButton.Name = "BtCouleurCateg"
        Me.CategColorButton.Size = New System.Drawing.Size(88, 24)
        Me.CategColorButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CategColorButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CategColorButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CategColorButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CategColorButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CategColorButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.CategColorButton.Style.GradientAngle = 90
        Me.CategColorButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CategColorButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CategColorButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CategColorButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CategColorButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CategColorButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CategColorButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CategColorButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CategColorButton.StyleMouseOver.GradientAngle = 90
        Me.CategColorButton.TabIndex = 6
        'UnitTab
        Me.UnitTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitTab.Controls.Add(Me.NewUnitButton)
        Me.UnitTab.Controls.Add(Me.DeleteUnitButton)
        Me.UnitTab.Controls.Add(Me.UnitListView)
        Me.UnitTab.Controls.Add(Me.EditUnitButton)
        Me.UnitTab.Location = New System.Drawing.Point(4, 25)
        Me.UnitTab.Name = "TabUnite"
        Me.UnitTab.Size = New System.Drawing.Size(394, 307)
        Me.UnitTab.TabIndex = 1
        'NewUnitButton
        Me.NewUnitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NewUnitButton.Location = New System.Drawing.Point(290, 272)
        Me.NewUnitButton.Name = "BtNouvUnit"
        Me.NewUnitButton.Size = New System.Drawing.Size(88, 24)
        Me.NewUnitButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewUnitButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.NewUnitButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewUnitButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewUnitButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.NewUnitButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.NewUnitButton.Style.GradientAngle = 90
        Me.NewUnitButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.NewUnitButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.NewUnitButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.NewUnitButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.NewUnitButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.NewUnitButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.NewUnitButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewUnitButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.NewUnitButton.StyleMouseOver.GradientAngle = 90
        Me.NewUnitButton.TabIndex = 11
        'DeleteUnitButton
        Me.DeleteUnitButton.Enabled = False
        Me.DeleteUnitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DeleteUnitButton.Location = New System.Drawing.Point(290, 14)
        Me.DeleteUnitButton.Name = "BtSuppUnit"
        Me.DeleteUnitButton.Size = New System.Drawing.Size(88, 24)
        Me.DeleteUnitButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteUnitButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.DeleteUnitButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteUnitButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DeleteUnitButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DeleteUnitButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.DeleteUnitButton.Style.GradientAngle = 90
        Me.DeleteUnitButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteUnitButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.DeleteUnitButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.DeleteUnitButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteUnitButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteUnitButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.DeleteUnitButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteUnitButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteUnitButton.StyleMouseOver.GradientAngle = 90
        Me.DeleteUnitButton.TabIndex = 9
        'UnitListView
        Me.UnitListView.BackColor = System.Drawing.SystemColors.Window
        Me.UnitListView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.UnitNameHeader})
        Me.UnitListView.ContextMenu = Me.UnitContextMenu
        Me.UnitListView.FullRowSelect = True
        Me.UnitListView.GridLines = True
        Me.UnitListView.HideSelection = False
        Me.UnitListView.LabelEdit = True
        Me.UnitListView.Location = New System.Drawing.Point(0, 0)
        Me.UnitListView.MultiSelect = False
        Me.UnitListView.Name = "LvEditUnite"
        Me.UnitListView.Size = New System.Drawing.Size(280, 305)
        Me.UnitListView.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.UnitListView.TabIndex = 2
        Me.UnitListView.View = System.Windows.Forms.View.Details
        'UnitNameHeader
        Me.UnitNameHeader.Width = 280
        'UnitContextMenu
        Me.UnitContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DeleteUnitMenuItem, Me.EditUnitMenuItem, Me.NewUnitMenuItem})
        'DeleteUnitMenuItem
        Me.DeleteUnitMenuItem.Index = 0
        Me.DeleteUnitMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.DeleteUnitMenuItem.Text = "Supprimer"
        'EditUnitMenuItem
        Me.EditUnitMenuItem.Index = 1
        Me.EditUnitMenuItem.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.EditUnitMenuItem.Text = "Modifier"
        'NewUnitMenuItem
        Me.NewUnitMenuItem.Index = 2
        Me.NewUnitMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.NewUnitMenuItem.Text = "Nouveau"
        'EditUnitButton
        Me.EditUnitButton.Enabled = False
        Me.EditUnitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EditUnitButton.Location = New System.Drawing.Point(290, 54)
        Me.EditUnitButton.Name = "BtEditUnit"
        Me.EditUnitButton.Size = New System.Drawing.Size(88, 24)
        Me.EditUnitButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.EditUnitButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.EditUnitButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditUnitButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.EditUnitButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.EditUnitButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.EditUnitButton.Style.GradientAngle = 90
        Me.EditUnitButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.EditUnitButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.EditUnitButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.EditUnitButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.EditUnitButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.EditUnitButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.EditUnitButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditUnitButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.EditUnitButton.StyleMouseOver.GradientAngle = 90
        Me.EditUnitButton.TabIndex = 11
        'FilesTab
        Me.FilesTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilesTab.Controls.Add(Me.Panel23)
        Me.FilesTab.Location = New System.Drawing.Point(4, 25)
        Me.FilesTab.Name = "TabFich"
        Me.FilesTab.Size = New System.Drawing.Size(394, 307)
        Me.FilesTab.TabIndex = 3
        'Panel23
        Me.Panel23.Controls.Add(Me.SyncFolderButton)
        Me.Panel23.Controls.Add(Me.SaveFolderButton)
        Me.Panel23.Controls.Add(Me.SyncFolderLabel)
        Me.Panel23.Controls.Add(Me.FolderPathBox)
        Me.Panel23.Controls.Add(Me.SaveFolderLabel)
        Me.Panel23.Controls.Add(Me.ColorOkButton)
        Me.Panel23.Controls.Add(Me.ColorCancelButton)
        Me.Panel23.Controls.Add(Me.ColorPickerPanel)
        Me.Panel23.Controls.Add(Me.SaveFolderTextBox)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "PanelEx23"
        Me.Panel23.Size = New System.Drawing.Size(392, 305)
        Me.Panel23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel23.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel23.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.Panel23.Style.GradientAngle = 90
        Me.Panel23.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel23.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel23.TabIndex = 22
        'SyncFolderButton
        Me.SyncFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncFolderButton.Location = New System.Drawing.Point(352, 176)
        Me.SyncFolderButton.Name = "BtRepSync"
        Me.SyncFolderButton.Size = New System.Drawing.Size(32, 20)
        Me.SyncFolderButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SyncFolderButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.SyncFolderButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SyncFolderButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SyncFolderButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SyncFolderButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.SyncFolderButton.Style.GradientAngle = 90
        Me.SyncFolderButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.SyncFolderButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.SyncFolderButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.SyncFolderButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.SyncFolderButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.SyncFolderButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.SyncFolderButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SyncFolderButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.SyncFolderButton.StyleMouseOver.GradientAngle = 90
        Me.SyncFolderButton.TabIndex = 30
        Me.SyncFolderButton.Text = "..."
        'SaveFolderButton
        Me.SaveFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderButton.Location = New System.Drawing.Point(352, 72)
        Me.SaveFolderButton.Name = "BtRepFich"
        Me.SaveFolderButton.Size = New System.Drawing.Size(32, 20)
        Me.SaveFolderButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SaveFolderButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.SaveFolderButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SaveFolderButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SaveFolderButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SaveFolderButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.SaveFolderButton.Style.GradientAngle = 90
        Me.SaveFolderButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.SaveFolderButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.SaveFolderButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.SaveFolderButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.SaveFolderButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.SaveFolderButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.SaveFolderButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SaveFolderButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.SaveFolderButton.StyleMouseOver.GradientAngle = 90
        Me.SaveFolderButton.TabIndex = 29
        Me.SaveFolderButton.Text = "..."
        'SyncFolderLabel
        Me.SyncFolderLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SyncFolderLabel.Location = New System.Drawing.Point(8, 152)
        Me.SyncFolderLabel.Name = "lRepSync"
        Me.SyncFolderLabel.Size = New System.Drawing.Size(320, 16)
        Me.SyncFolderLabel.TabIndex = 28
        'FolderPathBox
        Me.FolderPathBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FolderPathBox.Location = New System.Drawing.Point(8, 176)
        Me.FolderPathBox.Name = "TxtRepertoireSynchro"
        Me.FolderPathBox.Size = New System.Drawing.Size(336, 20)
        Me.FolderPathBox.TabIndex = 27
        Me.FolderPathBox.Text = ""
        'SaveFolderLabel
        Me.SaveFolderLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveFolderLabel.Location = New System.Drawing.Point(8, 48)
        Me.SaveFolderLabel.Name = "Label8"
        Me.SaveFolderLabel.Size = New System.Drawing.Size(320, 16)
        Me.SaveFolderLabel.TabIndex = 20
        'ColorOkButton
        Me.ColorOkButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ColorOkButton.Enabled = False
        Me.ColorOkButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ColorOkButton.Location = New System.Drawing.Point(312, 521)
        Me.ColorOkButton.Name = "PanelEx26"
        Me.ColorOkButton.Size = New System.Drawing.Size(80, 24)
        Me.ColorOkButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorOkButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ColorOkButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorOkButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ColorOkButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ColorOkButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ColorOkButton.Style.GradientAngle = 90
        Me.ColorOkButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorOkButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ColorOkButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ColorOkButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ColorOkButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorOkButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ColorOkButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorOkButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ColorOkButton.StyleMouseOver.GradientAngle = 90
        Me.ColorOkButton.TabIndex = 19
        'ColorCancelButton
        Me.ColorCancelButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ColorCancelButton.Enabled = False
        Me.ColorCancelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ColorCancelButton.Location = New System.Drawing.Point(408, 521)
        Me.ColorCancelButton.Name = "PanelEx27"
        Me.ColorCancelButton.Size = New System.Drawing.Size(72, 24)
        Me.ColorCancelButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorCancelButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ColorCancelButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorCancelButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ColorCancelButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ColorCancelButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ColorCancelButton.Style.GradientAngle = 90
        Me.ColorCancelButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorCancelButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ColorCancelButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ColorCancelButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ColorCancelButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorCancelButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ColorCancelButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorCancelButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ColorCancelButton.StyleMouseOver.GradientAngle = 90
        Me.ColorCancelButton.TabIndex = 18
        'ColorPickerPanel
        Me.ColorPickerPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ColorPickerPanel.Enabled = False
        Me.ColorPickerPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ColorPickerPanel.Location = New System.Drawing.Point(312, 361)
        Me.ColorPickerPanel.Name = "PanelEx28"
        Me.ColorPickerPanel.Size = New System.Drawing.Size(88, 24)
        Me.ColorPickerPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorPickerPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ColorPickerPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorPickerPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ColorPickerPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ColorPickerPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ColorPickerPanel.Style.GradientAngle = 90
        Me.ColorPickerPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorPickerPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ColorPickerPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ColorPickerPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ColorPickerPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ColorPickerPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ColorPickerPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorPickerPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ColorPickerPanel.StyleMouseOver.GradientAngle = 90
        Me.ColorPickerPanel.TabIndex = 17
        'SaveFolderTextBox
        Me.SaveFolderTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTextBox.Location = New System.Drawing.Point(8, 72)
        Me.SaveFolderTextBox.Name = "TxtRepertoireSauv"
        Me.SaveFolderTextBox.Size = New System.Drawing.Size(336, 20)
        Me.SaveFolderTextBox.TabIndex = 12
        Me.SaveFolderTextBox.Text = ""
        'ShopTab
        Me.ShopTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShopTab.Controls.Add(Me.MoveDownButton)
        Me.ShopTab.Controls.Add(Me.MoveUpButton)
        Me.ShopTab.Controls.Add(Me.CategOrderListView)
        Me.ShopTab.Controls.Add(Me.NewShopButton)
        Me.ShopTab.Controls.Add(Me.DeleteShopButton)
        Me.ShopTab.Controls.Add(Me.ShopListView)
        Me.ShopTab.Controls.Add(Me.EditShopButton)
        Me.ShopTab.Location = New System.Drawing.Point(4, 25)
        Me.ShopTab.Name = "TabMagas"
        Me.ShopTab.Size = New System.Drawing.Size(394, 307)
        Me.ShopTab.TabIndex = 2
        'MoveDownButton
        Me.MoveDownButton.Enabled = False
        Me.MoveDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MoveDownButton.Location = New System.Drawing.Point(290, 272)
        Me.MoveDownButton.Name = "BtDescendre"
        Me.MoveDownButton.Size = New System.Drawing.Size(88, 24)
        Me.MoveDownButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveDownButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.MoveDownButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.MoveDownButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.MoveDownButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.MoveDownButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.MoveDownButton.Style.GradientAngle = 90
        Me.MoveDownButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveDownButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.MoveDownButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.MoveDownButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.MoveDownButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveDownButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.MoveDownButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.MoveDownButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.MoveDownButton.StyleMouseOver.GradientAngle = 90
        Me.MoveDownButton.TabIndex = 24
        'MoveUpButton
        Me.MoveUpButton.Enabled = False
        Me.MoveUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MoveUpButton.Location = New System.Drawing.Point(290, 232)
        Me.MoveUpButton.Name = "BtMonter"
        Me.MoveUpButton.Size = New System.Drawing.Size(88, 24)
        Me.MoveUpButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveUpButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.MoveUpButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.MoveUpButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.MoveUpButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.MoveUpButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.MoveUpButton.Style.GradientAngle = 90
        Me.MoveUpButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveUpButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.MoveUpButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.MoveUpButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.MoveUpButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.MoveUpButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.MoveUpButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.MoveUpButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.MoveUpButton.StyleMouseOver.GradientAngle = 90
        Me.MoveUpButton.TabIndex = 23
        'CategOrderListView
        Me.CategOrderListView.BackColor = System.Drawing.SystemColors.Window
        Me.CategOrderListView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategOrderListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CategOrderHeader})
        Me.CategOrderListView.FullRowSelect = True
        Me.CategOrderListView.GridLines = True
        Me.CategOrderListView.HideSelection = False
        Me.CategOrderListView.Location = New System.Drawing.Point(145, 0)
        Me.CategOrderListView.MultiSelect = False
        Me.CategOrderListView.Name = "LVOrdreCateg"
        Me.CategOrderListView.Size = New System.Drawing.Size(135, 305)
        Me.CategOrderListView.TabIndex = 22
        Me.CategOrderListView.View = System.Windows.Forms.View.Details
        'CategOrderHeader
        Me.CategOrderHeader.Width = 135
        'NewShopButton
        Me.NewShopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NewShopButton.Location = New System.Drawing.Point(290, 144)
        Me.NewShopButton.Name = "BtNouvMagas"
        Me.NewShopButton.Size = New System.Drawing.Size(88, 24)
        Me.NewShopButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewShopButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.NewShopButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewShopButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewShopButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.NewShopButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.NewShopButton.Style.GradientAngle = 90
        Me.NewShopButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.NewShopButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.NewShopButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.NewShopButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.NewShopButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.NewShopButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.NewShopButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NewShopButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.NewShopButton.StyleMouseOver.GradientAngle = 90
        Me.NewShopButton.TabIndex = 20
        'DeleteShopButton
        Me.DeleteShopButton.Enabled = False
        Me.DeleteShopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DeleteShopButton.Location = New System.Drawing.Point(290, 14)
        Me.DeleteShopButton.Name = "BtSuppMagas"
        Me.DeleteShopButton.Size = New System.Drawing.Size(88, 24)
        Me.DeleteShopButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteShopButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.DeleteShopButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteShopButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DeleteShopButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DeleteShopButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.DeleteShopButton.Style.GradientAngle = 90
        Me.DeleteShopButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteShopButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.DeleteShopButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.DeleteShopButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteShopButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.DeleteShopButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.DeleteShopButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DeleteShopButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.DeleteShopButton.StyleMouseOver.GradientAngle = 90
        Me.DeleteShopButton.TabIndex = 18
        'ShopListView
        Me.ShopListView.BackColor = System.Drawing.SystemColors.Window
        Me.ShopListView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShopListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ShopNameHeader})
        Me.ShopListView.FullRowSelect = True
        Me.ShopListView.GridLines = True
        Me.ShopListView.HideSelection = False
        Me.ShopListView.LabelEdit = True
        Me.ShopListView.Location = New System.Drawing.Point(0, 0)
        Me.ShopListView.MultiSelect = False
        Me.ShopListView.Name = "LVEditMagas"
        Me.ShopListView.Size = New System.Drawing.Size(135, 305)
        Me.ShopListView.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ShopListView.TabIndex = 17
        Me.ShopListView.View = System.Windows.Forms.View.Details
        'ShopNameHeader
        Me.ShopNameHeader.Width = 135
        'EditShopButton
        Me.EditShopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EditShopButton.Location = New System.Drawing.Point(290, 54)
        Me.EditShopButton.Name = "BtEditMagas"
        Me.EditShopButton.Size = New System.Drawing.Size(88, 24)
        Me.EditShopButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.EditShopButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.EditShopButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditShopButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.EditShopButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.EditShopButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.EditShopButton.Style.GradientAngle = 90
        Me.EditShopButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.EditShopButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.EditShopButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.EditShopButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.EditShopButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.EditShopButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.EditShopButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.EditShopButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.EditShopButton.StyleMouseOver.GradientAngle = 90
        Me.EditShopButton.TabIndex = 20
        'MiscTab
        Me.MiscTab.Controls.Add(Me.InternetPanel)
        Me.MiscTab.Controls.Add(Me.StartupPanel)
        Me.MiscTab.Location = New System.Drawing.Point(4, 25)
        Me.MiscTab.Name = "TabDivers"
        Me.MiscTab.Size = New System.Drawing.Size(394, 307)
        Me.MiscTab.TabIndex = 4
        'InternetPanel
        Me.InternetPanel.Controls.Add(Me.InternetLabel)
        Me.InternetPanel.Controls.Add(Me.CheckInternetButton)
        Me.InternetPanel.Controls.Add(Me.UsedVersionLabel)
        Me.InternetPanel.Controls.Add(Me.CheckInternetBox)
        Me.InternetPanel.Controls.Add(Me.Panel4)
        Me.InternetPanel.Controls.Add(Me.Panel7)
        Me.InternetPanel.Controls.Add(Me.Panel8)
        Me.InternetPanel.Controls.Add(Me.AvailableVersionLabel)
        Me.InternetPanel.Controls.Add(Me.AvailableVersionValueLabel)
        Me.InternetPanel.Controls.Add(Me.UsedVersionValueLabel)
        Me.InternetPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InternetPanel.Location = New System.Drawing.Point(0, 128)
        Me.InternetPanel.Name = "PanelEx3"
        Me.InternetPanel.Size = New System.Drawing.Size(394, 179)
        Me.InternetPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.InternetPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.InternetPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.InternetPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.InternetPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.InternetPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.InternetPanel.Style.GradientAngle = 90
        Me.InternetPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.InternetPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.InternetPanel.TabIndex = 24
        'InternetLabel
        Me.InternetLabel.BackColor = System.Drawing.Color.Transparent
        Me.InternetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternetLabel.ForeColor = System.Drawing.Color.Red
        Me.InternetLabel.Location = New System.Drawing.Point(16, 136)
        Me.InternetLabel.Name = "lInternet"
        Me.InternetLabel.Size = New System.Drawing.Size(160, 40)
        Me.InternetLabel.TabIndex = 25
        Me.InternetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'CheckInternetButton
        Me.CheckInternetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckInternetButton.Location = New System.Drawing.Point(184, 144)
        Me.CheckInternetButton.Name = "btVerifInternet"
        Me.CheckInternetButton.Size = New System.Drawing.Size(168, 24)
        Me.CheckInternetButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckInternetButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CheckInternetButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CheckInternetButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CheckInternetButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CheckInternetButton.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.CheckInternetButton.Style.GradientAngle = 90
        Me.CheckInternetButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckInternetButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CheckInternetButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CheckInternetButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CheckInternetButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckInternetButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CheckInternetButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CheckInternetButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CheckInternetButton.StyleMouseOver.GradientAngle = 90
        Me.CheckInternetButton.TabIndex = 24
        'UsedVersionLabel
        Me.UsedVersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.UsedVersionLabel.Location = New System.Drawing.Point(16, 72)
        Me.UsedVersionLabel.Name = "lVersUtilisee"
        Me.UsedVersionLabel.Size = New System.Drawing.Size(160, 24)
        Me.UsedVersionLabel.TabIndex = 23
        Me.UsedVersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'CheckInternetBox
        Me.CheckInternetBox.BackColor = System.Drawing.Color.Transparent
        Me.CheckInternetBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckInternetBox.Checked = True
        Me.CheckInternetBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckInternetBox.Location = New System.Drawing.Point(8, 24)
        Me.CheckInternetBox.Name = "CheckInternet"
        Me.CheckInternetBox.Size = New System.Drawing.Size(376, 32)
        Me.CheckInternetBox.TabIndex = 20
        Me.CheckInternetBox.Text = "CheckBox1"
        'Panel4
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel4.Enabled = False
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel4.Location = New System.Drawing.Point(314, 395)
        Me.Panel4.Name = "PanelEx4"
        Me.Panel4.Size = New System.Drawing.Size(80, 24)
        Me.Panel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel4.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel4.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel4.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel4.Style.GradientAngle = 90
        Me.Panel4.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel4.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel4.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel4.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel4.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel4.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel4.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel4.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel4.StyleMouseOver.GradientAngle = 90
        Me.Panel4.TabIndex = 19
        'Panel7
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel7.Enabled = False
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel7.Location = New System.Drawing.Point(410, 395)
        Me.Panel7.Name = "PanelEx7"
        Me.Panel7.Size = New System.Drawing.Size(72, 24)
        Me.Panel7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel7.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel7.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel7.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel7.Style.GradientAngle = 90
        Me.Panel7.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel7.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel7.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel7.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel7.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel7.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel7.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel7.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel7.StyleMouseOver.GradientAngle = 90
        Me.Panel7.TabIndex = 18
        'Panel8
        Me.Panel8.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel8.Enabled = False
        Me.Panel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel8.Location = New System.Drawing.Point(314, 235)
        Me.Panel8.Name = "PanelEx8"
        Me.Panel8.Size = New System.Drawing.Size(88, 24)
        Me.Panel8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel8.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel8.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel8.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel8.Style.GradientAngle = 90
        Me.Panel8.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel8.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel8.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel8.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel8.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel8.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel8.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel8.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel8.StyleMouseOver.GradientAngle = 90
        Me.Panel8.TabIndex = 17
        'AvailableVersionLabel
        Me.AvailableVersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.AvailableVersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableVersionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AvailableVersionLabel.Location = New System.Drawing.Point(16, 104)
        Me.AvailableVersionLabel.Name = "lVersDispo"
        Me.AvailableVersionLabel.Size = New System.Drawing.Size(160, 24)
        Me.AvailableVersionLabel.TabIndex = 23
        Me.AvailableVersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'AvailableVersionValueLabel
        Me.AvailableVersionValueLabel.BackColor = System.Drawing.Color.White
        Me.AvailableVersionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableVersionValueLabel.Location = New System.Drawing.Point(184, 104)
        Me.AvailableVersionValueLabel.Name = "tVersionDispo"
        Me.AvailableVersionValueLabel.Size = New System.Drawing.Size(168, 24)
        Me.AvailableVersionValueLabel.TabIndex = 23
        Me.AvailableVersionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UsedVersionValueLabel
        Me.UsedVersionValueLabel.BackColor = System.Drawing.Color.White
        Me.UsedVersionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UsedVersionValueLabel.Location = New System.Drawing.Point(184, 72)
        Me.UsedVersionValueLabel.Name = "tVersUtilisee"
        Me.UsedVersionValueLabel.Size = New System.Drawing.Size(168, 24)
        Me.UsedVersionValueLabel.TabIndex = 23
        Me.UsedVersionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'StartupPanel
        Me.StartupPanel.Controls.Add(Me.OpenLabel)
        Me.StartupPanel.Controls.Add(Me.NoListRadio)
        Me.StartupPanel.Controls.Add(Me.NewListRadio)
        Me.StartupPanel.Controls.Add(Me.LastListRadio)
        Me.StartupPanel.Controls.Add(Me.Panel5)
        Me.StartupPanel.Controls.Add(Me.Panel6)
        Me.StartupPanel.Controls.Add(Me.Panel10)
        Me.StartupPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.StartupPanel.Location = New System.Drawing.Point(0, 0)
        Me.StartupPanel.Name = "PanelEx2"
        Me.StartupPanel.Size = New System.Drawing.Size(394, 128)
        Me.StartupPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.StartupPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.StartupPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StartupPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StartupPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.StartupPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.StartupPanel.Style.GradientAngle = 90
        Me.StartupPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.StartupPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.StartupPanel.TabIndex = 23
        'OpenLabel
        Me.OpenLabel.BackColor = System.Drawing.Color.Transparent
        Me.OpenLabel.Location = New System.Drawing.Point(8, 16)
        Me.OpenLabel.Name = "lOuvrir"
        Me.OpenLabel.Size = New System.Drawing.Size(144, 16)
        Me.OpenLabel.TabIndex = 26
        'NoListRadio
        Me.NoListRadio.BackColor = System.Drawing.Color.Transparent
        Me.NoListRadio.Location = New System.Drawing.Point(8, 48)
        Me.NoListRadio.Name = "rbNoList"
        Me.NoListRadio.Size = New System.Drawing.Size(296, 16)
        Me.NoListRadio.TabIndex = 25
        Me.NoListRadio.Text = "RadioButton1"
        'NewListRadio
        Me.NewListRadio.BackColor = System.Drawing.Color.Transparent
        Me.NewListRadio.Location = New System.Drawing.Point(8, 72)
        Me.NewListRadio.Name = "rbNewList"
        Me.NewListRadio.Size = New System.Drawing.Size(296, 16)
        Me.NewListRadio.TabIndex = 24
        Me.NewListRadio.Text = "RadioButton1"
        'LastListRadio
        Me.LastListRadio.BackColor = System.Drawing.Color.Transparent
        Me.LastListRadio.Location = New System.Drawing.Point(8, 96)
        Me.LastListRadio.Name = "rbLastList"
        Me.LastListRadio.Size = New System.Drawing.Size(296, 16)
        Me.LastListRadio.TabIndex = 23
        Me.LastListRadio.Text = "RadioButton1"
        'Panel5
        Me.Panel5.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel5.Enabled = False
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel5.Location = New System.Drawing.Point(314, 344)
        Me.Panel5.Name = "PanelEx5"
        Me.Panel5.Size = New System.Drawing.Size(80, 24)
        Me.Panel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel5.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel5.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel5.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel5.Style.GradientAngle = 90
        Me.Panel5.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel5.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel5.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel5.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel5.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel5.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel5.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel5.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel5.StyleMouseOver.GradientAngle = 90
        Me.Panel5.TabIndex = 19
        'Panel6
        Me.Panel6.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel6.Enabled = False
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel6.Location = New System.Drawing.Point(410, 344)
        Me.Panel6.Name = "PanelEx6"
        Me.Panel6.Size = New System.Drawing.Size(72, 24)
        Me.Panel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel6.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel6.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel6.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel6.Style.GradientAngle = 90
        Me.Panel6.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel6.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel6.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel6.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel6.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel6.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel6.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel6.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel6.StyleMouseOver.GradientAngle = 90
        Me.Panel6.TabIndex = 18
        'Panel10
        Me.Panel10.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel10.Enabled = False
        Me.Panel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel10.Location = New System.Drawing.Point(314, 184)
        Me.Panel10.Name = "PanelEx10"
        Me.Panel10.Size = New System.Drawing.Size(88, 24)
        Me.Panel10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel10.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.Panel10.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Panel10.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.Panel10.Style.GradientAngle = 90
        Me.Panel10.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel10.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.Panel10.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.Panel10.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.Panel10.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel10.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.Panel10.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.Panel10.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.Panel10.StyleMouseOver.GradientAngle = 90
        Me.Panel10.TabIndex = 17
        'FirstPanel
        Me.FirstPanel.Controls.Add(Me.StatusBarPanel)
        Me.FirstPanel.Controls.Add(Me.OkButton)
        Me.FirstPanel.Controls.Add(Me.ArticleSplitter)
        Me.FirstPanel.Controls.Add(Me.CancelButton)
        Me.FirstPanel.Controls.Add(Me.ApplyButton)
        Me.FirstPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FirstPanel.Location = New System.Drawing.Point(0, 309)
        Me.FirstPanel.Name = "PanelEx1"
        Me.FirstPanel.Size = New System.Drawing.Size(402, 96)
        Me.FirstPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.FirstPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.FirstPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.FirstPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.FirstPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.FirstPanel.Style.GradientAngle = 90
        Me.FirstPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.FirstPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.FirstPanel.TabIndex = 1
        'StatusBarPanel
        Me.StatusBarPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.StatusBarPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusBarPanel.Location = New System.Drawing.Point(0, 72)
        Me.StatusBarPanel.Name = "StatusBarArt"
        Me.StatusBarPanel.Size = New System.Drawing.Size(402, 24)
        Me.StatusBarPanel.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.StatusBarPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StatusBarPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusBarPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.StatusBarPanel.Style.BorderWidth = 0
        Me.StatusBarPanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBarPanel.Style.ForeColor.Color = System.Drawing.Color.White
        Me.StatusBarPanel.Style.GradientAngle = 90
        Me.StatusBarPanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.StatusBarPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBarPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBarPanel.TabIndex = 6
        'OkButton
        Me.OkButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OkButton.Location = New System.Drawing.Point(94, 40)
        Me.OkButton.Name = "btOK"
        Me.OkButton.Size = New System.Drawing.Size(88, 24)
        Me.OkButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.OkButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.OkButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.OkButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.OkButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.OkButton.TabIndex = 5
        'ArticleSplitter
        Me.ArticleSplitter.BackColor = System.Drawing.SystemColors.Control
        Me.ArticleSplitter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ArticleSplitter.Dock = System.Windows.Forms.DockStyle.Top
        Me.ArticleSplitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ArticleSplitter.Location = New System.Drawing.Point(0, 0)
        Me.ArticleSplitter.Name = "SplitterArt"
        Me.ArticleSplitter.Size = New System.Drawing.Size(402, 3)
        Me.ArticleSplitter.TabIndex = 0
        Me.ArticleSplitter.TabStop = False
        'CancelButton
        Me.CancelButton.Location = New System.Drawing.Point(194, 40)
        Me.CancelButton.Name = "btAnnul"
        Me.CancelButton.Size = New System.Drawing.Size(88, 24)
        Me.CancelButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CancelButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CancelButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CancelButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CancelButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.CancelButton.TabIndex = 5
        'ApplyButton
        Me.ApplyButton.Enabled = False
        Me.ApplyButton.Location = New System.Drawing.Point(294, 40)
        Me.ApplyButton.Name = "btAppli"
        Me.ApplyButton.Size = New System.Drawing.Size(88, 24)
        Me.ApplyButton.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ApplyButton.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ApplyButton.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ApplyButton.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ApplyButton.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ApplyButton.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ApplyButton.Style.GradientAngle = 90
        Me.ApplyButton.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ApplyButton.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ApplyButton.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ApplyButton.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ApplyButton.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ApplyButton.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ApplyButton.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ApplyButton.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ApplyButton.StyleMouseOver.GradientAngle = 90
        Me.ApplyButton.TabIndex = 5
        'ShoppingForm
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(402, 405)
        Me.ControlBox = False
        Me.Controls.Add(Me.OptionsTabs)
        Me.Controls.Add(Me.FirstPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fParam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.OptionsTabs.ResumeLayout(False)
        Me.CategTab.ResumeLayout(False)
        Me.UnitTab.ResumeLayout(False)
        Me.FilesTab.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.ShopTab.ResumeLayout(False)
        Me.MiscTab.ResumeLayout(False)
        Me.InternetPanel.ResumeLayout(False)
        Me.StartupPanel.ResumeLayout(False)
        Me.FirstPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
