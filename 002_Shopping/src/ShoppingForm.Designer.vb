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
        Me.CategoryActionsPanel = New DevComponents.DotNetBar.PanelEx
        Me.CategListView = New System.Windows.Forms.ListView
        Me.CategNameHeader = New System.Windows.Forms.ColumnHeader
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenu
        Me.DeleteCategMenuItem = New System.Windows.Forms.MenuItem
        Me.AddMenuItem = New System.Windows.Forms.MenuItem
        Me.EditMenuItem = New System.Windows.Forms.MenuItem
        Me.SaveMenuItem = New System.Windows.Forms.MenuItem
        Me.ToolbarPanel = New DevComponents.DotNetBar.PanelEx
        Me.ButtonPanel = New DevComponents.DotNetBar.PanelEx
        Me.UnitTab = New System.Windows.Forms.TabPage
        Me.NewUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.DeleteUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.ProductList = New System.Windows.Forms.ListView
        Me.UnitNameHeader = New System.Windows.Forms.ColumnHeader
        Me.CartContextMenu = New System.Windows.Forms.ContextMenu
        Me.ClearMenuItem = New System.Windows.Forms.MenuItem
        Me.PrintMenuItem = New System.Windows.Forms.MenuItem
        Me.ExitMenuItem = New System.Windows.Forms.MenuItem
        Me.EditUnitButton = New DevComponents.DotNetBar.PanelEx
        Me.FilesTab = New System.Windows.Forms.TabPage
        Me.Panel23 = New DevComponents.DotNetBar.PanelEx
        Me.SearchPanel = New DevComponents.DotNetBar.PanelEx
        Me.FilterPanel = New DevComponents.DotNetBar.PanelEx
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.FolderPathBox = New System.Windows.Forms.TextBox
        Me.SaveFolderLabel = New System.Windows.Forms.Label
        Me.ColorOkButton = New DevComponents.DotNetBar.PanelEx
        Me.ColorCancelButton = New DevComponents.DotNetBar.PanelEx
        Me.ColorPickerPanel = New DevComponents.DotNetBar.PanelEx
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.ShopTab = New System.Windows.Forms.TabPage
        Me.MoveDownButton = New DevComponents.DotNetBar.PanelEx
        Me.MoveUpButton = New DevComponents.DotNetBar.PanelEx
        Me.CategoryList = New System.Windows.Forms.ListView
        Me.CategOrderHeader = New System.Windows.Forms.ColumnHeader
        Me.CartPanel = New DevComponents.DotNetBar.PanelEx
        Me.CheckoutPanel = New DevComponents.DotNetBar.PanelEx
        Me.CartList = New System.Windows.Forms.ListView
        Me.ShopNameHeader = New System.Windows.Forms.ColumnHeader
        Me.PaymentPanel = New DevComponents.DotNetBar.PanelEx
        Me.DetailsTab = New System.Windows.Forms.TabPage
        Me.NotePanel = New DevComponents.DotNetBar.PanelEx
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.CheckInternetButton = New DevComponents.DotNetBar.PanelEx
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.AgreeCheckBox = New System.Windows.Forms.CheckBox
        Me.GiftPanel = New DevComponents.DotNetBar.PanelEx
        Me.CouponPanel = New DevComponents.DotNetBar.PanelEx
        Me.RewardsPanel = New DevComponents.DotNetBar.PanelEx
        Me.QuantityLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.StatusPanel = New DevComponents.DotNetBar.PanelEx
        Me.SubtotalLabel = New System.Windows.Forms.Label
        Me.CashRadio = New System.Windows.Forms.RadioButton
        Me.CardRadio = New System.Windows.Forms.RadioButton
        Me.TransferRadio = New System.Windows.Forms.RadioButton
        Me.PricePanel = New DevComponents.DotNetBar.PanelEx
        Me.DiscountPanel = New DevComponents.DotNetBar.PanelEx
        Me.TaxPanel = New DevComponents.DotNetBar.PanelEx
        Me.FirstPanel = New DevComponents.DotNetBar.PanelEx
        Me.StatusBarPanel = New DevComponents.DotNetBar.PanelEx
        Me.OkButton = New DevComponents.DotNetBar.PanelEx
        Me.ArticleSplitter = New System.Windows.Forms.Splitter
        Me.CancelButton = New DevComponents.DotNetBar.PanelEx
        Me.ApplyButton = New DevComponents.DotNetBar.PanelEx
        Me.ThemeColorDialog = New System.Windows.Forms.ColorDialog
        Me.ExportFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.OptionsTabs.SuspendLayout()
        Me.CategTab.SuspendLayout()
        Me.UnitTab.SuspendLayout()
        Me.FilesTab.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.ShopTab.SuspendLayout()
        Me.DetailsTab.SuspendLayout()
        Me.NotePanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        Me.FirstPanel.SuspendLayout()
        Me.SuspendLayout()
        'OptionsTabs
        Me.OptionsTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.OptionsTabs.Controls.Add(Me.CategTab)
        Me.OptionsTabs.Controls.Add(Me.UnitTab)
        Me.OptionsTabs.Controls.Add(Me.FilesTab)
        Me.OptionsTabs.Controls.Add(Me.ShopTab)
        Me.OptionsTabs.Controls.Add(Me.DetailsTab)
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
        Me.CategTab.Controls.Add(Me.CategoryActionsPanel)
        Me.CategTab.Controls.Add(Me.CategListView)
        Me.CategTab.Controls.Add(Me.ToolbarPanel)
        Me.CategTab.Controls.Add(Me.ButtonPanel)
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
        'CategoryActionsPanel
        Me.CategoryActionsPanel.Enabled = False
        Me.CategoryActionsPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CategoryActionsPanel.Location = New System.Drawing.Point(290, 14)
        Me.CategoryActionsPanel.Name = "BtSuppCateg"
        Me.CategoryActionsPanel.Size = New System.Drawing.Size(88, 24)
        Me.CategoryActionsPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CategoryActionsPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CategoryActionsPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CategoryActionsPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CategoryActionsPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CategoryActionsPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.CategoryActionsPanel.Style.GradientAngle = 90
        Me.CategoryActionsPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CategoryActionsPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CategoryActionsPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CategoryActionsPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CategoryActionsPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CategoryActionsPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CategoryActionsPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CategoryActionsPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CategoryActionsPanel.StyleMouseOver.GradientAngle = 90
        Me.CategoryActionsPanel.TabIndex = 6
        'CategListView
        Me.CategListView.BackColor = System.Drawing.SystemColors.Window
        Me.CategListView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CategNameHeader})
        Me.CategListView.ContextMenu = Me.ItemContextMenu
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
        'ItemContextMenu
        Me.ItemContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DeleteCategMenuItem, Me.AddMenuItem, Me.EditMenuItem, Me.SaveMenuItem})
        'DeleteCategMenuItem
        Me.DeleteCategMenuItem.Index = 0
        Me.DeleteCategMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.DeleteCategMenuItem.Text = "Supprimer"
        'AddMenuItem
        Me.AddMenuItem.Index = 1
        Me.AddMenuItem.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.AddMenuItem.Text = "Modifier"
        'EditMenuItem
        Me.EditMenuItem.Index = 2
        Me.EditMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        Me.EditMenuItem.Text = "Couleur"
        'SaveMenuItem
        Me.SaveMenuItem.Index = 3
        Me.SaveMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.SaveMenuItem.Text = "Nouveau"
        'ToolbarPanel
        Me.ToolbarPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ToolbarPanel.Location = New System.Drawing.Point(290, 54)
        Me.ToolbarPanel.Name = "BtEditCateg"
        Me.ToolbarPanel.Size = New System.Drawing.Size(88, 24)
        Me.ToolbarPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ToolbarPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ToolbarPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ToolbarPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ToolbarPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ToolbarPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ToolbarPanel.Style.GradientAngle = 90
        Me.ToolbarPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ToolbarPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ToolbarPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ToolbarPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ToolbarPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ToolbarPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ToolbarPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ToolbarPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ToolbarPanel.StyleMouseOver.GradientAngle = 90
        Me.ToolbarPanel.TabIndex = 6
        'ButtonPanel
        Me.ButtonPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonPanel.Location = New System.Drawing.Point(290, 94)
        Me.ButtonPanel.Name = "BtCouleurCateg"
        Me.ButtonPanel.Size = New System.Drawing.Size(88, 24)
        Me.ButtonPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.ButtonPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ButtonPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ButtonPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ButtonPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.ButtonPanel.Style.GradientAngle = 90
        Me.ButtonPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.ButtonPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.ButtonPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.ButtonPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ButtonPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.ButtonPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ButtonPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.ButtonPanel.StyleMouseOver.GradientAngle = 90
        Me.ButtonPanel.TabIndex = 6
        'UnitTab
        Me.UnitTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitTab.Controls.Add(Me.NewUnitButton)
        Me.UnitTab.Controls.Add(Me.DeleteUnitButton)
        Me.UnitTab.Controls.Add(Me.ProductList)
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
        'ProductList
        Me.ProductList.BackColor = System.Drawing.SystemColors.Window
        Me.ProductList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.UnitNameHeader})
        Me.ProductList.ContextMenu = Me.CartContextMenu
        Me.ProductList.FullRowSelect = True
        Me.ProductList.GridLines = True
        Me.ProductList.HideSelection = False
        Me.ProductList.LabelEdit = True
        Me.ProductList.Location = New System.Drawing.Point(0, 0)
        Me.ProductList.MultiSelect = False
        Me.ProductList.Name = "LvEditUnite"
        Me.ProductList.Size = New System.Drawing.Size(280, 305)
        Me.ProductList.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ProductList.TabIndex = 2
        Me.ProductList.View = System.Windows.Forms.View.Details
        'UnitNameHeader
        Me.UnitNameHeader.Width = 280
        'CartContextMenu
        Me.CartContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearMenuItem, Me.PrintMenuItem, Me.ExitMenuItem})
        'ClearMenuItem
        Me.ClearMenuItem.Index = 0
        Me.ClearMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.ClearMenuItem.Text = "Supprimer"
        'PrintMenuItem
        Me.PrintMenuItem.Index = 1
        Me.PrintMenuItem.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.PrintMenuItem.Text = "Modifier"
        'ExitMenuItem
        Me.ExitMenuItem.Index = 2
        Me.ExitMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.ExitMenuItem.Text = "Nouveau"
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
        Me.Panel23.Controls.Add(Me.SearchPanel)
        Me.Panel23.Controls.Add(Me.FilterPanel)
        Me.Panel23.Controls.Add(Me.TitleLabel)
        Me.Panel23.Controls.Add(Me.FolderPathBox)
        Me.Panel23.Controls.Add(Me.SaveFolderLabel)
        Me.Panel23.Controls.Add(Me.ColorOkButton)
        Me.Panel23.Controls.Add(Me.ColorCancelButton)
        Me.Panel23.Controls.Add(Me.ColorPickerPanel)
        Me.Panel23.Controls.Add(Me.SearchBox)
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
        'SearchPanel
        Me.SearchPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPanel.Location = New System.Drawing.Point(352, 176)
        Me.SearchPanel.Name = "BtRepSync"
        Me.SearchPanel.Size = New System.Drawing.Size(32, 20)
        Me.SearchPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SearchPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.SearchPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SearchPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SearchPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SearchPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.SearchPanel.Style.GradientAngle = 90
        Me.SearchPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.SearchPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.SearchPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.SearchPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.SearchPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.SearchPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.SearchPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.SearchPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.SearchPanel.StyleMouseOver.GradientAngle = 90
        Me.SearchPanel.TabIndex = 30
        Me.SearchPanel.Text = "..."
        'FilterPanel
        Me.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterPanel.Location = New System.Drawing.Point(352, 72)
        Me.FilterPanel.Name = "BtRepFich"
        Me.FilterPanel.Size = New System.Drawing.Size(32, 20)
        Me.FilterPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.FilterPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.FilterPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.FilterPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.FilterPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.FilterPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.FilterPanel.Style.GradientAngle = 90
        Me.FilterPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.FilterPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.FilterPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.FilterPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.FilterPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.FilterPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.FilterPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.FilterPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.FilterPanel.StyleMouseOver.GradientAngle = 90
        Me.FilterPanel.TabIndex = 29
        Me.FilterPanel.Text = "..."
        'TitleLabel
        Me.TitleLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TitleLabel.Location = New System.Drawing.Point(8, 152)
        Me.TitleLabel.Name = "lRepSync"
        Me.TitleLabel.Size = New System.Drawing.Size(320, 16)
        Me.TitleLabel.TabIndex = 28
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
        'SearchBox
        Me.SearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBox.Location = New System.Drawing.Point(8, 72)
        Me.SearchBox.Name = "TxtRepertoireSauv"
        Me.SearchBox.Size = New System.Drawing.Size(336, 20)
        Me.SearchBox.TabIndex = 12
        Me.SearchBox.Text = ""
        'ShopTab
        Me.ShopTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShopTab.Controls.Add(Me.MoveDownButton)
        Me.ShopTab.Controls.Add(Me.MoveUpButton)
        Me.ShopTab.Controls.Add(Me.CategoryList)
        Me.ShopTab.Controls.Add(Me.CartPanel)
        Me.ShopTab.Controls.Add(Me.CheckoutPanel)
        Me.ShopTab.Controls.Add(Me.CartList)
        Me.ShopTab.Controls.Add(Me.PaymentPanel)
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
        'CategoryList
        Me.CategoryList.BackColor = System.Drawing.SystemColors.Window
        Me.CategoryList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CategOrderHeader})
        Me.CategoryList.FullRowSelect = True
        Me.CategoryList.GridLines = True
        Me.CategoryList.HideSelection = False
        Me.CategoryList.Location = New System.Drawing.Point(145, 0)
        Me.CategoryList.MultiSelect = False
        Me.CategoryList.Name = "LVOrdreCateg"
        Me.CategoryList.Size = New System.Drawing.Size(135, 305)
        Me.CategoryList.TabIndex = 22
        Me.CategoryList.View = System.Windows.Forms.View.Details
        'CategOrderHeader
        Me.CategOrderHeader.Width = 135
        'CartPanel
        Me.CartPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CartPanel.Location = New System.Drawing.Point(290, 144)
        Me.CartPanel.Name = "BtNouvMagas"
        Me.CartPanel.Size = New System.Drawing.Size(88, 24)
        Me.CartPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CartPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CartPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CartPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CartPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CartPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.CartPanel.Style.GradientAngle = 90
        Me.CartPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CartPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CartPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CartPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CartPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CartPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CartPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CartPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CartPanel.StyleMouseOver.GradientAngle = 90
        Me.CartPanel.TabIndex = 20
        'CheckoutPanel
        Me.CheckoutPanel.Enabled = False
        Me.CheckoutPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckoutPanel.Location = New System.Drawing.Point(290, 14)
        Me.CheckoutPanel.Name = "BtSuppMagas"
        Me.CheckoutPanel.Size = New System.Drawing.Size(88, 24)
        Me.CheckoutPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckoutPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CheckoutPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CheckoutPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CheckoutPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CheckoutPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.CheckoutPanel.Style.GradientAngle = 90
        Me.CheckoutPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckoutPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CheckoutPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CheckoutPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CheckoutPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CheckoutPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CheckoutPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CheckoutPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CheckoutPanel.StyleMouseOver.GradientAngle = 90
        Me.CheckoutPanel.TabIndex = 18
        'CartList
        Me.CartList.BackColor = System.Drawing.SystemColors.Window
        Me.CartList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CartList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ShopNameHeader})
        Me.CartList.FullRowSelect = True
        Me.CartList.GridLines = True
        Me.CartList.HideSelection = False
        Me.CartList.LabelEdit = True
        Me.CartList.Location = New System.Drawing.Point(0, 0)
        Me.CartList.MultiSelect = False
        Me.CartList.Name = "LVEditMagas"
        Me.CartList.Size = New System.Drawing.Size(135, 305)
        Me.CartList.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.CartList.TabIndex = 17
        Me.CartList.View = System.Windows.Forms.View.Details
        'ShopNameHeader
        Me.ShopNameHeader.Width = 135
        'PaymentPanel
        Me.PaymentPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentPanel.Location = New System.Drawing.Point(290, 54)
        Me.PaymentPanel.Name = "BtEditMagas"
        Me.PaymentPanel.Size = New System.Drawing.Size(88, 24)
        Me.PaymentPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PaymentPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.PaymentPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.PaymentPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PaymentPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PaymentPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.PaymentPanel.Style.GradientAngle = 90
        Me.PaymentPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.PaymentPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.PaymentPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.PaymentPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.PaymentPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.PaymentPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PaymentPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.PaymentPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.PaymentPanel.StyleMouseOver.GradientAngle = 90
        Me.PaymentPanel.TabIndex = 20
        'DetailsTab
        Me.DetailsTab.Controls.Add(Me.NotePanel)
        Me.DetailsTab.Controls.Add(Me.StatusPanel)
        Me.DetailsTab.Location = New System.Drawing.Point(4, 25)
        Me.DetailsTab.Name = "TabDivers"
        Me.DetailsTab.Size = New System.Drawing.Size(394, 307)
        Me.DetailsTab.TabIndex = 4
        'NotePanel
        Me.NotePanel.Controls.Add(Me.NoteLabel)
        Me.NotePanel.Controls.Add(Me.CheckInternetButton)
        Me.NotePanel.Controls.Add(Me.PriceLabel)
        Me.NotePanel.Controls.Add(Me.AgreeCheckBox)
        Me.NotePanel.Controls.Add(Me.GiftPanel)
        Me.NotePanel.Controls.Add(Me.CouponPanel)
        Me.NotePanel.Controls.Add(Me.RewardsPanel)
        Me.NotePanel.Controls.Add(Me.QuantityLabel)
        Me.NotePanel.Controls.Add(Me.TotalLabel)
        Me.NotePanel.Controls.Add(Me.DescriptionLabel)
        Me.NotePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotePanel.Location = New System.Drawing.Point(0, 128)
        Me.NotePanel.Name = "PanelEx3"
        Me.NotePanel.Size = New System.Drawing.Size(394, 179)
        Me.NotePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NotePanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.NotePanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.NotePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NotePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.NotePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.NotePanel.Style.GradientAngle = 90
        Me.NotePanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.NotePanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.NotePanel.TabIndex = 24
        'NoteLabel
        Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Red
        Me.NoteLabel.Location = New System.Drawing.Point(16, 136)
        Me.NoteLabel.Name = "lInternet"
        Me.NoteLabel.Size = New System.Drawing.Size(160, 40)
        Me.NoteLabel.TabIndex = 25
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'PriceLabel
        Me.PriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.PriceLabel.Location = New System.Drawing.Point(16, 72)
        Me.PriceLabel.Name = "lVersUtilisee"
        Me.PriceLabel.Size = New System.Drawing.Size(160, 24)
        Me.PriceLabel.TabIndex = 23
        Me.PriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'AgreeCheckBox
        Me.AgreeCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.AgreeCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.AgreeCheckBox.Checked = True
        Me.AgreeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AgreeCheckBox.Location = New System.Drawing.Point(8, 24)
        Me.AgreeCheckBox.Name = "CheckInternet"
        Me.AgreeCheckBox.Size = New System.Drawing.Size(376, 32)
        Me.AgreeCheckBox.TabIndex = 20
        Me.AgreeCheckBox.Text = "CheckBox1"
        'GiftPanel
        Me.GiftPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.GiftPanel.Enabled = False
        Me.GiftPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GiftPanel.Location = New System.Drawing.Point(314, 395)
        Me.GiftPanel.Name = "PanelEx4"
        Me.GiftPanel.Size = New System.Drawing.Size(80, 24)
        Me.GiftPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GiftPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.GiftPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.GiftPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GiftPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GiftPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.GiftPanel.Style.GradientAngle = 90
        Me.GiftPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.GiftPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.GiftPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.GiftPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.GiftPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.GiftPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.GiftPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.GiftPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.GiftPanel.StyleMouseOver.GradientAngle = 90
        Me.GiftPanel.TabIndex = 19
        'CouponPanel
        Me.CouponPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.CouponPanel.Enabled = False
        Me.CouponPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CouponPanel.Location = New System.Drawing.Point(410, 395)
        Me.CouponPanel.Name = "PanelEx7"
        Me.CouponPanel.Size = New System.Drawing.Size(72, 24)
        Me.CouponPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.CouponPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.CouponPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CouponPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CouponPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CouponPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.CouponPanel.Style.GradientAngle = 90
        Me.CouponPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.CouponPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.CouponPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.CouponPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.CouponPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.CouponPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.CouponPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.CouponPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.CouponPanel.StyleMouseOver.GradientAngle = 90
        Me.CouponPanel.TabIndex = 18
        'RewardsPanel
        Me.RewardsPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.RewardsPanel.Enabled = False
        Me.RewardsPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RewardsPanel.Location = New System.Drawing.Point(314, 235)
        Me.RewardsPanel.Name = "PanelEx8"
        Me.RewardsPanel.Size = New System.Drawing.Size(88, 24)
        Me.RewardsPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.RewardsPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.RewardsPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.RewardsPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.RewardsPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RewardsPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.RewardsPanel.Style.GradientAngle = 90
        Me.RewardsPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.RewardsPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.RewardsPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.RewardsPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.RewardsPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.RewardsPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.RewardsPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.RewardsPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.RewardsPanel.StyleMouseOver.GradientAngle = 90
        Me.RewardsPanel.TabIndex = 17
        'QuantityLabel
        Me.QuantityLabel.BackColor = System.Drawing.Color.Transparent
        Me.QuantityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QuantityLabel.Location = New System.Drawing.Point(16, 104)
        Me.QuantityLabel.Name = "lVersDispo"
        Me.QuantityLabel.Size = New System.Drawing.Size(160, 24)
        Me.QuantityLabel.TabIndex = 23
        Me.QuantityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'TotalLabel
        Me.TotalLabel.BackColor = System.Drawing.Color.White
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Location = New System.Drawing.Point(184, 104)
        Me.TotalLabel.Name = "tVersionDispo"
        Me.TotalLabel.Size = New System.Drawing.Size(168, 24)
        Me.TotalLabel.TabIndex = 23
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'DescriptionLabel
        Me.DescriptionLabel.BackColor = System.Drawing.Color.White
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Location = New System.Drawing.Point(184, 72)
        Me.DescriptionLabel.Name = "tVersUtilisee"
        Me.DescriptionLabel.Size = New System.Drawing.Size(168, 24)
        Me.DescriptionLabel.TabIndex = 23
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'StatusPanel
        Me.StatusPanel.Controls.Add(Me.SubtotalLabel)
        Me.StatusPanel.Controls.Add(Me.CashRadio)
        Me.StatusPanel.Controls.Add(Me.CardRadio)
        Me.StatusPanel.Controls.Add(Me.TransferRadio)
        Me.StatusPanel.Controls.Add(Me.PricePanel)
        Me.StatusPanel.Controls.Add(Me.DiscountPanel)
        Me.StatusPanel.Controls.Add(Me.TaxPanel)
        Me.StatusPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusPanel.Location = New System.Drawing.Point(0, 0)
        Me.StatusPanel.Name = "PanelEx2"
        Me.StatusPanel.Size = New System.Drawing.Size(394, 128)
        Me.StatusPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.StatusPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StatusPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.StatusPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.StatusPanel.Style.GradientAngle = 90
        Me.StatusPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusPanel.TabIndex = 23
        'SubtotalLabel
        Me.SubtotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtotalLabel.Location = New System.Drawing.Point(8, 16)
        Me.SubtotalLabel.Name = "lOuvrir"
        Me.SubtotalLabel.Size = New System.Drawing.Size(144, 16)
        Me.SubtotalLabel.TabIndex = 26
        'CashRadio
        Me.CashRadio.BackColor = System.Drawing.Color.Transparent
        Me.CashRadio.Location = New System.Drawing.Point(8, 48)
        Me.CashRadio.Name = "rbNoList"
        Me.CashRadio.Size = New System.Drawing.Size(296, 16)
        Me.CashRadio.TabIndex = 25
        Me.CashRadio.Text = "RadioButton1"
        'CardRadio
        Me.CardRadio.BackColor = System.Drawing.Color.Transparent
        Me.CardRadio.Location = New System.Drawing.Point(8, 72)
        Me.CardRadio.Name = "rbNewList"
        Me.CardRadio.Size = New System.Drawing.Size(296, 16)
        Me.CardRadio.TabIndex = 24
        Me.CardRadio.Text = "RadioButton1"
        'TransferRadio
        Me.TransferRadio.BackColor = System.Drawing.Color.Transparent
        Me.TransferRadio.Location = New System.Drawing.Point(8, 96)
        Me.TransferRadio.Name = "rbLastList"
        Me.TransferRadio.Size = New System.Drawing.Size(296, 16)
        Me.TransferRadio.TabIndex = 23
        Me.TransferRadio.Text = "RadioButton1"
        'PricePanel
        Me.PricePanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.PricePanel.Enabled = False
        Me.PricePanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PricePanel.Location = New System.Drawing.Point(314, 344)
        Me.PricePanel.Name = "PanelEx5"
        Me.PricePanel.Size = New System.Drawing.Size(80, 24)
        Me.PricePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PricePanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.PricePanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.PricePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PricePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PricePanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PricePanel.Style.GradientAngle = 90
        Me.PricePanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.PricePanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.PricePanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.PricePanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.PricePanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.PricePanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.PricePanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.PricePanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.PricePanel.StyleMouseOver.GradientAngle = 90
        Me.PricePanel.TabIndex = 19
        'DiscountPanel
        Me.DiscountPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.DiscountPanel.Enabled = False
        Me.DiscountPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DiscountPanel.Location = New System.Drawing.Point(410, 344)
        Me.DiscountPanel.Name = "PanelEx6"
        Me.DiscountPanel.Size = New System.Drawing.Size(72, 24)
        Me.DiscountPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DiscountPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.DiscountPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DiscountPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DiscountPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DiscountPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.DiscountPanel.Style.GradientAngle = 90
        Me.DiscountPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.DiscountPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.DiscountPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.DiscountPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.DiscountPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.DiscountPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.DiscountPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.DiscountPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.DiscountPanel.StyleMouseOver.GradientAngle = 90
        Me.DiscountPanel.TabIndex = 18
        'TaxPanel
        Me.TaxPanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.TaxPanel.Enabled = False
        Me.TaxPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TaxPanel.Location = New System.Drawing.Point(314, 184)
        Me.TaxPanel.Name = "PanelEx10"
        Me.TaxPanel.Size = New System.Drawing.Size(88, 24)
        Me.TaxPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TaxPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.TaxPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.TaxPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TaxPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.TaxPanel.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.TaxPanel.Style.GradientAngle = 90
        Me.TaxPanel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.TaxPanel.StyleMouseDown.BackColor1.Color = System.Drawing.Color.Orange
        Me.TaxPanel.StyleMouseDown.BackColor2.Color = System.Drawing.Color.Moccasin
        Me.TaxPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.White
        Me.TaxPanel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.TaxPanel.StyleMouseOver.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.TaxPanel.StyleMouseOver.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.TaxPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.White
        Me.TaxPanel.StyleMouseOver.GradientAngle = 90
        Me.TaxPanel.TabIndex = 17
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
        Me.DetailsTab.ResumeLayout(False)
        Me.NotePanel.ResumeLayout(False)
        Me.StatusPanel.ResumeLayout(False)
        Me.FirstPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
