' Holds the panel's product, category, unit, shop and list collections with the current selection
' of each, plus shared mode, language and localized text lookup.
Imports System.Windows.Forms
Public Class MainPanel
    Public Products As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
    Public Categories As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
    Public Units As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
    Public Shops As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
    Public ItemList As Microsoft.VisualBasic.Collection = New Microsoft.VisualBasic.Collection
    Public CurrentProduct As Product
    Public CurrentCategory As NamedColorStyle
    Public CurrentUnit As DefaultColorStyle
    Public ReportData As ProductOffer
    Public CurrentShop As Note
    ''' <summary>
    ''' Bounds 2 and 0 give three rows by one column.
    ''' </summary>
    Public Placements(,) As Integer = New Integer(2, 0) {}
    Protected Shared Resources As System.Resources.ResourceManager
    Protected Shared Mode As String
    Protected Shared LanguageCode As String

    Public Sub New()
        Mode = "S"
        LanguageCode = "en"
        ' These fields are Shared, so each new instance resets them for all instances; with "en"
        ' the base name is "Shopping.Langueen".
        Resources = _
            New System.Resources.ResourceManager("Shopping.Langue" & LanguageCode, GetType(MainPanel).Assembly)
        InitializeComponent()
    End Sub

    Protected Function GetResourceText(ByVal id As String) As String
        ' Returns Nothing when id has no entry for the current UI culture or its fallbacks.
        Return Resources.GetString(id)
    End Function

End Class
