Partial Public Class ShoppingForm

    Inherits RootForm
    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses. Assigning
    ''' another instance to a field moves those bindings to the new control and detaches them from
    ''' the old one.
    ''' </summary>
    Friend WithEvents ProductList As System.Windows.Forms.ListView
    Friend WithEvents CategoryList As System.Windows.Forms.ListView
    Friend WithEvents CartPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheckoutPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CartList As System.Windows.Forms.ListView
    Friend WithEvents SearchPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents FilterPanel As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' ColorDialog.Color holds the user's pick only when ShowDialog returns OK. On Cancel it keeps
    ''' its previous value.
    ''' </summary>
    Friend WithEvents ThemeColorDialog As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' SelectedPath reflects the user's choice only after ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents ExportFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ToolbarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PricePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DiscountPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TaxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PaymentPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NotePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GiftPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CouponPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RewardsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents CashRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CardRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TransferRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AgreeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These menus use the older ContextMenu and MenuItem classes rather than ContextMenuStrip.
    ''' They attach through a control's ContextMenu property.
    ''' </summary>
    Friend WithEvents ItemContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents CartContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents EditMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ClearMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
End Class
