''' <summary>
''' Every constructed form resets the shared shop and language codes and reloads the shared resource
''' manager, which GetLocalizedText then uses for key lookups.
''' </summary>
Public Class RootForm

    Protected Shared LanguageResources As System.Resources.ResourceManager
    Protected Shared LanguageCode As String
    Protected Shared ShopCode As String

    Public Sub New()
        MyBase.New()

        ShopCode = "S"
        LanguageCode = "en"
        ' With LanguageCode "en", the base name is "Shopping.Langueen".
        LanguageResources = New System.Resources.ResourceManager("Shopping.Langue" & LanguageCode, GetType(RootForm).Assembly)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Returns Nothing when the key is absent from the resources.
    ''' </summary>
    Public Function GetLocalizedText(ByVal key As String) As String
        Return LanguageResources.GetString(key)
    End Function
End Class
