' Settings window for the shopping program, built on RootForm. The constructor first builds the
' designer controls, then gives every tab, button, header, label and menu item a caption from
' GetLocalizedText, and then rebuilds the tab strip so which tabs exist depends on ShopCode. The
' public collections, current-item fields, change flags and counters are state kept on the form
' instance; the constructor only creates the empty collections and sets the starting values.
' Dispose releases _components before handing off to RootForm.
Option Explicit On

Imports DevComponents.DotNetBar

Partial Public Class ShoppingForm
    Inherits RootForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declared WithEvents so event handlers can attach to these controls with Handles clauses. The
    ''' PanelEx fields ending in Button are captioned in the constructor the same way as real
    ''' buttons.
    ''' </summary>
    Friend WithEvents CategColorMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UnitListView As System.Windows.Forms.ListView
    Friend WithEvents CategOrderListView As System.Windows.Forms.ListView
    Friend WithEvents NewUnitButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UnitContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents NewCategMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents DeleteUnitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents DeleteCategButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents EditUnitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents EditCategMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents DeleteCategMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CategContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents InternetLabel As System.Windows.Forms.Label
    Friend WithEvents CheckInternetButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewUnitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UsedVersionLabel As System.Windows.Forms.Label
    Friend WithEvents NewShopButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewCategButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CategNameHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColorPickerPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DeleteShopButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ColorCancelButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ColorOkButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SaveFolderLabel As System.Windows.Forms.Label
    Friend WithEvents AvailableVersionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ShopNameHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents AvailableVersionValueLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UsedVersionValueLabel As System.Windows.Forms.Label
    Friend WithEvents UnitNameHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckInternetBox As System.Windows.Forms.CheckBox
    Friend WithEvents LastListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NewListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents NoListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OpenLabel As System.Windows.Forms.Label
    Friend WithEvents Panel8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents InternetPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents EditShopButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents EditUnitButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CategListView As System.Windows.Forms.ListView
    Friend WithEvents Panel10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StartupPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MiscTab As System.Windows.Forms.TabPage
    Friend WithEvents FilesTab As System.Windows.Forms.TabPage
    Friend WithEvents CategColorButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents EditCategButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SyncFolderLabel As System.Windows.Forms.Label
    Friend WithEvents FolderPathBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategOrderHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents MoveUpButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MoveDownButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ShopTab As System.Windows.Forms.TabPage
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents ShopListView As System.Windows.Forms.ListView
    Friend WithEvents UnitTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusBarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SaveFolderButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CategTab As System.Windows.Forms.TabPage
    Friend WithEvents ApplyButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ArticleSplitter As System.Windows.Forms.Splitter
    Friend WithEvents OptionsTabs As System.Windows.Forms.TabControl
    Friend WithEvents OkButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SyncFolderButton As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DeleteUnitButton As PanelEx
#End Region

#Region "Déclarations des variables"
    '-- Déclaration des variables
    '-- propres au module
    Public DataFilePath As String
    ''' <summary>
    ''' Created by the field initializer, which runs before the constructor body. Products,
    ''' Categories, Units and _shops therefore exist, empty, as soon as the form is built.
    ''' </summary>
    Public Products As Collection = New Collection
    ''' <summary>
    ''' Starts as Nothing; the constructor does not set it, so code that reads it must expect
    ''' Nothing until a product has been assigned.
    ''' </summary>
    Public CurrentProduct As Product
    Public Categories As Collection = New Collection
    ''' <summary>
    ''' Like CurrentProduct, this and the other _current fields below start as Nothing. Nothing in
    ''' the constructor fills them.
    ''' </summary>
    Public _currentCategory As NamedColorStyle
    Public Units As Collection = New Collection
    Public _currentUnit As DefaultColorStyle
    Public _shops As Collection = New Collection
    Public _currentShop As Note

#End Region

#Region "Chargement"
    ''' <summary>
    ''' InitializeComponent has to run before any caption is assigned. Until it creates the
    ''' controls, the designer fields are Nothing and the first .Text assignment would throw.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' The same resource key is used wherever the same wording appears. For example, "Categ"
        ' captions both CategTab and CategNameHeader, and "Nouveau" is shared by the New buttons
        ' and NewCategMenuItem.
        Me.CategTab.Text = GetLocalizedText("Categ")
        Me.CategColorButton.Text = GetLocalizedText("Couleur")
        Me.EditCategButton.Text = GetLocalizedText("Modifier")
        Me.NewCategButton.Text = GetLocalizedText("Nouveau")
        Me.DeleteCategButton.Text = GetLocalizedText("Supprimer")

        Me.CategNameHeader.Text = GetLocalizedText("Categ")
        Me.UnitTab.Text = GetLocalizedText("Unit")
        Me.NewUnitButton.Text = GetLocalizedText("Nouveau")
        Me.EditUnitButton.Text = GetLocalizedText("Modifier")
        Me.DeleteUnitButton.Text = GetLocalizedText("Supprimer")
        Me.UnitNameHeader.Text = GetLocalizedText("Unit")
        Me.ShopTab.Text = GetLocalizedText("Magas")
        Me.MoveDownButton.Text = GetLocalizedText("Descendre")
        Me.MoveUpButton.Text = GetLocalizedText("Monter")
        Me.CategOrderHeader.Text = GetLocalizedText("OrdreCateg")
        Me.NewShopButton.Text = GetLocalizedText("Nouveau")
        Me.DeleteShopButton.Text = GetLocalizedText("Supprimer")
        Me.EditShopButton.Text = GetLocalizedText("Modifier")
        Me.ShopNameHeader.Text = GetLocalizedText("Magas")


        ' Only the label texts of the Files tab are localized here. The folder text boxes keep
        ' whatever the designer or later code puts in them.
        Me.FilesTab.Text = GetLocalizedText("Fichiers")
        Me.SyncFolderLabel.Text = GetLocalizedText("RepertSynchro:")
        Me.SaveFolderLabel.Text = GetLocalizedText("RepertEnreg:")


        Me.ColorOkButton.Text = GetLocalizedText("OK")
        Me.ColorCancelButton.Text = GetLocalizedText("Annuler")
        Me.ColorPickerPanel.Text = GetLocalizedText("ChoixCouleur")
        Me.OkButton.Text = GetLocalizedText("OK")
        Me.CancelButton.Text = GetLocalizedText("Annuler")
        Me.ApplyButton.Text = GetLocalizedText("Appliquer")

        Me.MiscTab.Text = GetLocalizedText("Options")
        Me.OpenLabel.Text = GetLocalizedText("CommencerAvec")
        Me.LastListRadio.Text = GetLocalizedText("LastList")
        Me.NewListRadio.Text = GetLocalizedText("NewList")
        Me.NoListRadio.Text = GetLocalizedText("NoList")
        Me.CheckInternetBox.Text = GetLocalizedText("CheckInternet")
        Me.UsedVersionLabel.Text = GetLocalizedText("VotreVersion")
        Me.AvailableVersionLabel.Text = GetLocalizedText("VersionDispo")
        Me.CheckInternetButton.Text = GetLocalizedText("Verifier")


        ' Sets the window title. It is assigned separately from the tab captions, so a change to
        ' one does not affect the other.
        Me.Text = GetLocalizedText("Parametres")

        ' The category context-menu items reuse the keys of the matching category buttons, so each
        ' menu entry and its button always show the same text.
        Me.CategColorMenuItem.Text = GetLocalizedText("Couleur")
        Me.EditCategMenuItem.Text = GetLocalizedText("Modifier")
        Me.DeleteCategMenuItem.Text = GetLocalizedText("Supprimer")
        Me.NewCategMenuItem.Text = GetLocalizedText("Nouveau")

        ' When ShopCode is "C", the sync folder label, its path box and SyncFolderButton are hidden.
        ' The save folder row stays visible.
        If ShopCode = "C" Then
            Me.SyncFolderLabel.Visible = False
            Me.FolderPathBox.Visible = False
            Me.SyncFolderButton.Visible = False
        End If
        ' Clearing first removes every page the designer added, so only the order set below is
        ' used. After the rebuild CategTab is always at index 0 and UnitTab at index 1.
        OptionsTabs.TabPages.Clear()
        OptionsTabs.TabPages.Add(Me.CategTab)
        OptionsTabs.TabPages.Add(Me.UnitTab)
        ' ShopTab is added only when ShopCode is "S", so tab indices are not fixed. Without it
        ' FilesTab sits at index 2 and MiscTab at 3; with it they move to 3 and 4. Select tabs
        ' by reference, not by index.
        If ShopCode = "S" Then
            OptionsTabs.TabPages.Add(Me.ShopTab)
        End If
        OptionsTabs.TabPages.Add(Me.FilesTab)
        OptionsTabs.TabPages.Add(Me.MiscTab)
    End Sub

    ''' <summary>
    ''' Managed parts are released only when disposing is True, which is the call path from
    ''' Dispose(). When called with False, only the base class cleanup runs. MyBase.Dispose is
    ''' called in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' If _components was never assigned, this check skips the call instead of throwing on
            ' Nothing.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region "SectionEsthetique Article"
    ''' <summary>
    ''' The three change flags start False when the form is built. They are separate per list, so
    ''' categories, units and shops can be tracked on their own.
    ''' </summary>
    Public _categChanged As Boolean = False
    Public _unitChanged As Boolean = False
    Public _shopChanged As Boolean = False
    ''' <summary>
    ''' Has no initializer, so it starts at 0, the Integer default.
    ''' </summary>
    Public _selectedShopNumber As Integer
    ''' <summary>
    ''' The three counters start at 0 for every new form instance.
    ''' </summary>
    Public CategoryCounter As Integer = 0
    Public UnitCounter As Integer = 0
    Public _shopCounter As Integer = 0
    ''' <summary>
    ''' Shared, so there is one value for all ShoppingForm instances, and a change made through one
    ''' form is seen by every other. It starts True.
    ''' </summary>
    Public Shared InternetAvailable As Boolean = True
    ''' <summary>
    ''' Starts as Nothing, because it has no initializer.
    ''' </summary>
    Public _lastFolder As String
    ''' <summary>
    ''' Visual Basic array bounds are upper indices, so this is 3 rows by 1 column: 3 integers,
    ''' Placements(0..2, 0).
    ''' </summary>
    Public Placements(2, 0) As Integer
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string members can be called on it before
    ''' any key has been stored.
    ''' </summary>
    Public _selectedItemKey As String = ""
    ''' <summary>
    ''' Private and starts False. Unlike the public flags above, only this class can read or change
    ''' it.
    ''' </summary>
    Private _hasChanges As Boolean
    ''' <summary>
    ''' The container released in Dispose. It is only disposed when it is not Nothing.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer


#End Region

End Class
