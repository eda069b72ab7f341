Partial Class RecipeControl
    Inherits MainPanel

#Region " Declarations "
    Friend WithEvents StatusBar As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ListPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents VerticalSplitter As System.Windows.Forms.Splitter
    Friend WithEvents RecipePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents HorizontalSplitter As System.Windows.Forms.Splitter
    Friend WithEvents TreeTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents TopPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ServingsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IngredientList As System.Windows.Forms.ListView
    Friend WithEvents GuestsLabel As System.Windows.Forms.Label
    Friend WithEvents RecipeTabs As System.Windows.Forms.TabControl
    Friend WithEvents RecipeTree As System.Windows.Forms.TreeView
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents RecipeText As System.Windows.Forms.TextBox
    Friend WithEvents NamePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TestInButton As System.Windows.Forms.Button
    Friend WithEvents TestOutButton As System.Windows.Forms.Button
    Friend WithEvents RecipePicture As System.Windows.Forms.PictureBox
    Friend WithEvents ClearImageButton As System.Windows.Forms.Button
    Friend WithEvents TreeContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.MenuItem

#End Region
    Private components As System.ComponentModel.IContainer

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecipeControl))
        Me.StatusBar = New DevComponents.DotNetBar.PanelEx
        Me.ListPanel = New DevComponents.DotNetBar.PanelEx
        Me.RecipeTabs = New System.Windows.Forms.TabControl
        Me.TreeTab = New System.Windows.Forms.TabPage
        Me.RecipeTree = New System.Windows.Forms.TreeView
        Me.TreeContextMenu = New System.Windows.Forms.ContextMenu
        Me.DeleteMenuItem = New System.Windows.Forms.MenuItem
        Me.SecondTab = New System.Windows.Forms.TabPage
        Me.VerticalSplitter = New System.Windows.Forms.Splitter
        Me.RecipePanel = New DevComponents.DotNetBar.PanelEx
        Me.ClearImageButton = New System.Windows.Forms.Button
        Me.RecipePicture = New System.Windows.Forms.PictureBox
        Me.TestOutButton = New System.Windows.Forms.Button
        Me.TestInButton = New System.Windows.Forms.Button
        Me.RecipeText = New System.Windows.Forms.TextBox
        Me.HorizontalSplitter = New System.Windows.Forms.Splitter
        Me.IngredientList = New System.Windows.Forms.ListView
        Me.TopPanel = New DevComponents.DotNetBar.PanelEx
        Me.NamePanel = New DevComponents.DotNetBar.PanelEx
        Me.SaveButton = New System.Windows.Forms.Button
        Me.GuestsLabel = New System.Windows.Forms.Label
        Me.ServingsComboBox = New System.Windows.Forms.ComboBox
        Me.ListPanel.SuspendLayout()
        Me.RecipeTabs.SuspendLayout()
        Me.TreeTab.SuspendLayout()
        Me.RecipePanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar
        '
        Me.StatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar.Location = New System.Drawing.Point(0, 528)
        Me.StatusBar.Name = "pSatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(744, 24)
        Me.StatusBar.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.StatusBar.Style.BackColor1.Color = System.Drawing.Color.SteelBlue
        Me.StatusBar.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.StatusBar.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.StatusBar.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.StatusBar.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.StatusBar.Style.GradientAngle = 90
        Me.StatusBar.TabIndex = 0
        '
        'ListPanel
        '
        Me.ListPanel.Controls.Add(Me.RecipeTabs)
        Me.ListPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListPanel.DockPadding.Bottom = -4
        Me.ListPanel.Location = New System.Drawing.Point(0, 0)
        Me.ListPanel.Name = "pList"
        Me.ListPanel.Size = New System.Drawing.Size(176, 528)
        Me.ListPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ListPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ListPanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ListPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ListPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ListPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ListPanel.Style.GradientAngle = 90
        Me.ListPanel.TabIndex = 1
        Me.ListPanel.Text = "PanelEx1"
        '
        'RecipeTabs
        '
        Me.RecipeTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.RecipeTabs.Controls.Add(Me.TreeTab)
        Me.RecipeTabs.Controls.Add(Me.SecondTab)
        Me.RecipeTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecipeTabs.Location = New System.Drawing.Point(0, 0)
        Me.RecipeTabs.Name = "TabRecet"
        Me.RecipeTabs.SelectedIndex = 0
        Me.RecipeTabs.Size = New System.Drawing.Size(176, 532)
        Me.RecipeTabs.TabIndex = 0
        '
        'TreeTab
        '
        Me.TreeTab.Controls.Add(Me.RecipeTree)
        Me.TreeTab.Location = New System.Drawing.Point(4, 25)
        Me.TreeTab.Name = "TabPage1"
        Me.TreeTab.Size = New System.Drawing.Size(168, 503)
        Me.TreeTab.TabIndex = 0
        Me.TreeTab.Text = "TabPage1"
        '
        'RecipeTree
        '
        Me.RecipeTree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipeTree.ContextMenu = Me.TreeContextMenu
        Me.RecipeTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecipeTree.ImageIndex = -1
        Me.RecipeTree.Location = New System.Drawing.Point(0, 0)
        Me.RecipeTree.Name = "tvRecet"
        Me.RecipeTree.SelectedImageIndex = -1
        Me.RecipeTree.Size = New System.Drawing.Size(168, 503)
        Me.RecipeTree.TabIndex = 0
        '
        'TreeContextMenu
        '
        Me.TreeContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DeleteMenuItem})
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Index = 0
        Me.DeleteMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.DeleteMenuItem.Text = "Supprimer"
        '
        'SecondTab
        '
        Me.SecondTab.Location = New System.Drawing.Point(4, 25)
        Me.SecondTab.Name = "TabPage2"
        Me.SecondTab.Size = New System.Drawing.Size(168, 503)
        Me.SecondTab.TabIndex = 1
        Me.SecondTab.Text = "TabPage2"
        '
        'VerticalSplitter
        '
        Me.VerticalSplitter.Location = New System.Drawing.Point(176, 0)
        Me.VerticalSplitter.Name = "SplitVerti"
        Me.VerticalSplitter.Size = New System.Drawing.Size(4, 528)
        Me.VerticalSplitter.TabIndex = 2
        Me.VerticalSplitter.TabStop = False
        '
        'RecipePanel
        '
        Me.RecipePanel.Controls.Add(Me.ClearImageButton)
        Me.RecipePanel.Controls.Add(Me.RecipePicture)
        Me.RecipePanel.Controls.Add(Me.TestOutButton)
        Me.RecipePanel.Controls.Add(Me.TestInButton)
        Me.RecipePanel.Controls.Add(Me.RecipeText)
        Me.RecipePanel.Controls.Add(Me.HorizontalSplitter)
        Me.RecipePanel.Controls.Add(Me.IngredientList)
        Me.RecipePanel.Controls.Add(Me.TopPanel)
        Me.RecipePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecipePanel.Location = New System.Drawing.Point(180, 0)
        Me.RecipePanel.Name = "pRecette"
        Me.RecipePanel.Size = New System.Drawing.Size(564, 528)
        Me.RecipePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.RecipePanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.RecipePanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.RecipePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.RecipePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RecipePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.RecipePanel.Style.GradientAngle = 90
        Me.RecipePanel.TabIndex = 3
        Me.RecipePanel.Text = "PanelEx1"
        '
        'ClearImageButton
        '
        Me.ClearImageButton.BackColor = System.Drawing.SystemColors.Control
        Me.ClearImageButton.Location = New System.Drawing.Point(464, 224)
        Me.ClearImageButton.Name = "Button1"
        Me.ClearImageButton.Size = New System.Drawing.Size(40, 32)
        Me.ClearImageButton.TabIndex = 7
        Me.ClearImageButton.Text = "Button1"
        '
        'RecipePicture
        '
        Me.RecipePicture.BackColor = System.Drawing.SystemColors.Control
        Me.RecipePicture.Image = CType(resources.GetObject("pbRecet.Image"), System.Drawing.Image)
        Me.RecipePicture.Location = New System.Drawing.Point(408, 72)
        Me.RecipePicture.Name = "pbRecet"
        Me.RecipePicture.Size = New System.Drawing.Size(130, 130)
        Me.RecipePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RecipePicture.TabIndex = 6
        Me.RecipePicture.TabStop = False
        '
        'TestOutButton
        '
        Me.TestOutButton.BackColor = System.Drawing.SystemColors.Control
        Me.TestOutButton.Location = New System.Drawing.Point(48, 32)
        Me.TestOutButton.Name = "btnTestOut"
        Me.TestOutButton.Size = New System.Drawing.Size(32, 24)
        Me.TestOutButton.TabIndex = 5
        Me.TestOutButton.Text = "Out"
        '
        'TestInButton
        '
        Me.TestInButton.BackColor = System.Drawing.SystemColors.Control
        Me.TestInButton.Location = New System.Drawing.Point(8, 32)
        Me.TestInButton.Name = "btnTestIn"
        Me.TestInButton.Size = New System.Drawing.Size(32, 24)
        Me.TestInButton.TabIndex = 4
        Me.TestInButton.Text = "In"
        '
        'RecipeText
        '
        Me.RecipeText.AutoSize = False
        Me.RecipeText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipeText.Location = New System.Drawing.Point(0, 64)
        Me.RecipeText.Multiline = True
        Me.RecipeText.Name = "tbRecet"
        Me.RecipeText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecipeText.Size = New System.Drawing.Size(392, 368)
        Me.RecipeText.TabIndex = 3
        Me.RecipeText.Text = ""
        '
        'HorizontalSplitter
        '
        Me.HorizontalSplitter.BackColor = System.Drawing.SystemColors.Control
        Me.HorizontalSplitter.Cursor = System.Windows.Forms.Cursors.HSplit
        Me.HorizontalSplitter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HorizontalSplitter.Location = New System.Drawing.Point(0, 436)
        Me.HorizontalSplitter.Name = "SplitHoriz"
        Me.HorizontalSplitter.Size = New System.Drawing.Size(564, 4)
        Me.HorizontalSplitter.TabIndex = 2
        Me.HorizontalSplitter.TabStop = False
        '
        'IngredientList
        '
        Me.IngredientList.AllowColumnReorder = True
        Me.IngredientList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IngredientList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.IngredientList.FullRowSelect = True
        Me.IngredientList.GridLines = True
        Me.IngredientList.Location = New System.Drawing.Point(0, 440)
        Me.IngredientList.Name = "lvArtRecet"
        Me.IngredientList.Size = New System.Drawing.Size(564, 88)
        Me.IngredientList.TabIndex = 1
        Me.IngredientList.View = System.Windows.Forms.View.Details
        '
        'TopPanel
        '
        Me.TopPanel.Controls.Add(Me.NamePanel)
        Me.TopPanel.Controls.Add(Me.SaveButton)
        Me.TopPanel.Controls.Add(Me.GuestsLabel)
        Me.TopPanel.Controls.Add(Me.ServingsComboBox)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "pTop"
        Me.TopPanel.Size = New System.Drawing.Size(564, 32)
        Me.TopPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TopPanel.Style.BackColor1.Color = System.Drawing.Color.AliceBlue
        Me.TopPanel.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.TopPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TopPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.TopPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.TopPanel.Style.GradientAngle = 90
        Me.TopPanel.TabIndex = 0
        '
        'NamePanel
        '
        Me.NamePanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NamePanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamePanel.Location = New System.Drawing.Point(10, 6)
        Me.NamePanel.Name = "pName"
        Me.NamePanel.Size = New System.Drawing.Size(382, 20)
        Me.NamePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NamePanel.Style.BackColor1.Color = System.Drawing.Color.Moccasin
        Me.NamePanel.Style.BackColor2.Color = System.Drawing.Color.Orange
        Me.NamePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NamePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NamePanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamePanel.Style.ForeColor.Color = System.Drawing.SystemColors.ControlText
        Me.NamePanel.Style.GradientAngle = 90
        Me.NamePanel.TabIndex = 5
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.SaveButton.Location = New System.Drawing.Point(400, 8)
        Me.SaveButton.Name = "btWrite"
        Me.SaveButton.Size = New System.Drawing.Size(24, 20)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "W"
        '
        'GuestsLabel
        '
        Me.GuestsLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GuestsLabel.BackColor = System.Drawing.Color.Transparent
        Me.GuestsLabel.Location = New System.Drawing.Point(488, 8)
        Me.GuestsLabel.Name = "lPersonnes"
        Me.GuestsLabel.Size = New System.Drawing.Size(72, 20)
        Me.GuestsLabel.TabIndex = 1
        Me.GuestsLabel.Text = "Convives"
        Me.GuestsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ServingsComboBox
        '
        Me.ServingsComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServingsComboBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ServingsComboBox.DisplayMember = "4"
        Me.ServingsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ServingsComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServingsComboBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ServingsComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "14", "15", "16", "18", "20"})
        Me.ServingsComboBox.Location = New System.Drawing.Point(432, 8)
        Me.ServingsComboBox.MaxDropDownItems = 10
        Me.ServingsComboBox.Name = "cbNombre"
        Me.ServingsComboBox.Size = New System.Drawing.Size(48, 21)
        Me.ServingsComboBox.TabIndex = 0
        Me.ServingsComboBox.ValueMember = "4"
        '
        'RecipeControl
        '
        Me.Controls.Add(Me.RecipePanel)
        Me.Controls.Add(Me.VerticalSplitter)
        Me.Controls.Add(Me.ListPanel)
        Me.Controls.Add(Me.StatusBar)
        Me.Name = "ucRecet"
        Me.Size = New System.Drawing.Size(744, 552)
        Me.ListPanel.ResumeLayout(False)
        Me.RecipeTabs.ResumeLayout(False)
        Me.TreeTab.ResumeLayout(False)
        Me.RecipePanel.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
