''' <summary>
''' Lets the user export shopping data to a semicolon-separated file, with categories chosen either
''' per store or in the main category list order. On Load, LoadData reads the database file into
''' keyed collections and a Table of store/category links, and fills StoreList. When OK is pressed,
''' ExportData writes the units, then the articles, then the category lines for the chosen mode,
''' then the active list window's header. The OK handler requires exactly one selected store when
''' store mode is checked.
''' </summary>
Public Class ExportForm

  ''' <summary>
  ''' Each collection is keyed by a text field (store text, category or unit label, article name),
  ''' so a duplicate key in the data file throws and LoadData's Catch reports a file error.
  ''' </summary>
  Public Stores As New Collection
  Public Categories As New Collection
  Public Articles As New Collection
  Public Units As New Collection

  ''' <summary>
  ''' Starts with one empty column 0; each T line appends a column, so real links occupy columns 1
  ''' to UBound(Table, 2) and ExportData starts its scan at 1.
  ''' </summary>
  Public Table(,) As Integer = New Integer(2, 0) {}
  Public CellLabels(,) As String = New String(6, 0) {}
  Public StatusMessage As String

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
    StoreRadio.Text = GetLocalizedText("CategMag")
    ' Captions are set after InitializeComponent because the designer creates these controls
    ' there.
    AlphaRadio.Text = GetLocalizedText("CategAlpha")
    CancelButton.Text = GetLocalizedText("Annuler")
    OkButton.Text = GetLocalizedText("OK")
    Me.Text = GetLocalizedText("ExportPPC")

  End Sub

  Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
    Me.Close()
  End Sub
  Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
    Dim msg As String
    ' A store export needs a single store so its number can be looked up; the alpha mode ignores
    ' the list.
    If StoreRadio.Checked = True And StoreList.SelectedItems.Count <> 1 Then
      msg = GetLocalizedText("SelectMag")
      UtilityHelpers.ShowMessage(msg)
      Exit Sub
    Else
      ExportData()
      Me.Close()
    End If
  End Sub

  Private Sub LoadData()

    ' Initialisation de toute la structure d'une conception
    Dim gcc As String
    Dim fic As IO.StreamReader = Nothing
    Dim tablo() As String
    Dim NT As Integer

    Dim store As Note, category As NamedColorStyle
    Dim article As Product, unit As DefaultColorStyle
    StoreList.Items.Clear()

    'Récup des données sauvegardées de la conception
    Try
      fic = New IO.StreamReader(MainForm.DatabasePath, System.Text.Encoding.UTF8)
      Do
        gcc = fic.ReadLine
        If gcc Is Nothing = False Then
          tablo = Split(gcc, ";")
          ' Lines whose first field matches no case are skipped; a line with too few fields, or a
          ' non-numeric field under CInt, throws into the Catch below, while Val yields 0 instead.
          Select Case tablo(0)
            Case "T"
              ' Example: after two T lines UBound is 2, so the line T;3;7;2 fills column 3 with
              ' store 3, category number 7 and position 2.
              NT = UBound(Table, 2) + 1
              ReDim Preserve Table(2, NT)
              Table(0, NT) = Val(tablo(1))
              Table(1, NT) = Val(tablo(2))
              Table(2, NT) = Val(tablo(3))
            Case "M"
              store = New Note
              store.Text = tablo(1)
              store.Number = CInt(tablo(2))
              Stores.Add(store, store.Text, Nothing, Nothing)
              StoreList.Items.Add(tablo(1))
            Case "C"
              category = New NamedColorStyle
              ' tablo(0) is always "C" here, so every category carries the same code; likewise "U"
              ' for units below.
              category.Code = tablo(0)
              category.Label = tablo(1)
              category.Number = CInt(tablo(2))
              category.Red = Val(tablo(3))
              category.Green = Val(tablo(4))
              category.Blue = Val(tablo(5))
              Categories.Add(category, category.Label, Nothing, Nothing)
            Case "A"
              article = New Product
              article.Name = tablo(1) 'Code Article
              article.Unit = tablo(2)   'Unité
              ' When the shop code is "S", article lines carry a price at field 3, shifting
              ' category and discount one field right; otherwise Price is not assigned here.
              If RootForm.ShopCode = "S" Then
                article.Price = UtilityHelpers.ParseDecimal(tablo(3))
                article.Category = tablo(4)
                article.Discount = UtilityHelpers.ParseDecimal(tablo(5))
              Else
                article.Category = tablo(3)
                article.Discount = UtilityHelpers.ParseDecimal(tablo(4))
              End If
              Articles.Add(article, article.Name, Nothing, Nothing)
            Case "U"
              unit = New DefaultColorStyle
              unit.Code = tablo(0)
              unit.Label = tablo(1)
              Units.Add(unit, unit.Label, Nothing, Nothing)
          End Select
        End If
      Loop Until gcc Is Nothing = True

      fic.Close()

    Catch
      If Not fic Is Nothing Then fic.Close()
      Dim msg As String = GetLocalizedText("ErreurFichData")
      UtilityHelpers.ShowMessage(msg)
      ' The form is shown without waiting, so it is closed once its Load has ended.
      Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
      Exit Sub
    End Try

    ' Mag
    If MainForm.ActiveListWindow Is Nothing = False Then
      ' The active list window's items are sorted by ListViewColumnComparer(1) after the data
      ' load.
      MainForm.ActiveListWindow.ItemsListView.ListViewItemSorter = New ListViewColumnComparer(1)
      MainForm.ActiveListWindow.ItemsListView.Sort()
    End If

  End Sub

  Private Sub StoreRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreRadio.CheckedChanged
    If StoreRadio.Checked = True Then
      StoreList.Enabled = True
    End If
  End Sub

  Private Sub AlphaRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaRadio.CheckedChanged
    If AlphaRadio.Checked = True Then
      StoreList.Enabled = False
    End If
  End Sub

  Private Sub ExportData()
    Dim NA As Integer, store As Note, category As NamedColorStyle
    Dim article As Product, unit As DefaultColorStyle = New DefaultColorStyle
    article = New Product
    store = New Note
    category = New NamedColorStyle
    ' Initialsation du Stream Ecriture de la conception
    Dim NF As String
    ' The StreamWriter is opened with append False, so any earlier Shopping.cou in the import
    ' directory is overwritten.
    NF = MainForm.ImportDirectory & "\Shopping.cou"
    Dim out As String
    Dim i As Integer
    Dim SP As Integer
    Dim fic As IO.StreamWriter = Nothing
    Try
      fic = New IO.StreamWriter(NF, False)

      ' Export Unités
      For Each unit In Units
        out = "U;" & unit.Label
        fic.WriteLine(out)
      Next

      ' Export Article
      For Each article In Articles
        out = "A;" & article.Name
        out &= ";" & article.Unit
        ' Price and discount are written through NormalizeDecimalSeparator, so the export does not
        ' take the separator from the current culture.
        out &= ";" & UtilityHelpers.NormalizeDecimalSeparator(article.Price)
        out &= ";" & article.Category
        out &= ";" & UtilityHelpers.NormalizeDecimalSeparator(article.Discount)
        fic.WriteLine(out)
      Next

      ' Stocke sur Magasin
      If StoreRadio.Checked = True Then
        ' Connaître le N°Magasin
        For Each store In Stores
          ' NA stays 0 when no store text matches the selected item.
          If store.Text = StoreList.SelectedItem Then NA = store.Number
        Next
        ' Recherche le planogramme à exporter sur le magasin sélectionné
        For i = 1 To UBound(Table, 2)
          ' Table row 0 holds the store number, row 1 the category number, and row 2 the position
          ' written after the label.
          If Val(Table(0, i)) = NA Then
            ' Exporte le planogramme
            For Each category In Categories
              If category.Number = Table(1, i) Then
                out = "C;" & category.Label
                out &= ";" & CStr(Table(2, i))
                out &= ";" & category.Red
                out &= ";" & category.Green
                out &= ";" & category.Blue
                ' Supprimer le planogramme dans la Collection (Optimisation)
                fic.WriteLine(out)
                ' Removing the exported category by its label key means a later Table column with
                ' the same category number finds no match, so each category is written at most
                ' once.
                Categories.Remove(category.Label)
              End If
            Next
          End If
        Next

        ' Stocke sur Section
      Else
        ' In alpha mode the position written is the category's 1-based index in the main category
        ' list; categories absent from that list are not exported.
        For SP = 1 To MainForm.ArticlesView.CategoryList.Items.Count
          For Each category In Categories
            If category.Label = MainForm.ArticlesView.CategoryList.Items(SP - 1) Then
              out = "C;" & category.Label
              out &= ";" & CStr(SP)
              out &= ";" & category.Red
              out &= ";" & category.Green
              out &= ";" & category.Blue
              fic.WriteLine(out)
            End If
          Next
        Next
      End If

      ' Header
      If Not MainForm.ActiveListWindow Is Nothing Then MainForm.ActiveListWindow.WriteHeader(fic)

      ' The writer is closed before the success message, so the file is complete when the user
      ' sees it.
      fic.Close()
      Dim msg As String = GetLocalizedText("ExportOK")
      UtilityHelpers.ShowMessage(msg)
    Catch
      ' Every failure, not only a missing directory, shows this message; the writer is closed.
      If Not fic Is Nothing Then fic.Close()
      Dim ToolMsg As String = GetLocalizedText("RepertoireNonTrouve")
      UtilityHelpers.ShowMessage(ToolMsg)
    End Try
  End Sub

  Private Sub ExportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Six localized strings are joined with line breaks to build the help text shown in the
    ' comments panel.
    Dim PText As String = GetLocalizedText("Export1") & vbCrLf
    PText &= GetLocalizedText("Export2") & vbCrLf & GetLocalizedText("Export3") & vbCrLf
    PText &= GetLocalizedText("Export4") & vbCrLf
    PText &= GetLocalizedText("Export5") & vbCrLf
    PText &= GetLocalizedText("Export6")
    CommentsPanel.Text = PText

    LoadData()
  End Sub

End Class
