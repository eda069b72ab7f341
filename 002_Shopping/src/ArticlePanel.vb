Imports System.IO

''' <summary>
''' The articles bar: the current database's articles (lvArt1) and categories (CategoryList). A
''' double-click puts an article on the active list.
''' </summary>
Public Class ArticlePanel
    Inherits MainPanel

    ''' <summary>The colour of the category last passed to SelectCategory.</summary>
    Public Shared Red As Integer = 255
    Public Shared Green As Integer = 255
    Public Shared Blue As Integer = 255

    Public WithEvents lvArt1 As New ListView
    Public CategoryList As New ListBox
    Public ArticleTools As New FlowLayoutPanel
    Public NameBox As New TextBox
    Public CategoryBox As New ComboBox
    Public UnitBox As New ComboBox
    Public PriceBox As New TextBox
    Public WithEvents AddButton As New Button
    Public WithEvents DeleteButton As New Button

    Public Sub New()
        MyBase.New()
        ArticleTools.Dock = DockStyle.Top
        ArticleTools.AutoSize = True
        NameBox.Width = 110
        CategoryBox.Width = 100
        CategoryBox.DropDownStyle = ComboBoxStyle.DropDownList
        UnitBox.Width = 60
        UnitBox.DropDownStyle = ComboBoxStyle.DropDownList
        PriceBox.Width = 45
        AddButton.Text = GetResourceText("Nouveau")
        DeleteButton.Text = GetResourceText("Supprimer")
        ArticleTools.Controls.AddRange(New Control() {NameBox, CategoryBox, UnitBox, PriceBox, AddButton, DeleteButton})
        lvArt1.Dock = DockStyle.Fill
        lvArt1.View = View.Details
        lvArt1.FullRowSelect = True
        lvArt1.HideSelection = False
        lvArt1.Columns.Add(GetResourceText("Article_"), 120, HorizontalAlignment.Left)
        lvArt1.Columns.Add(GetResourceText("Categ_"), 90, HorizontalAlignment.Left)
        lvArt1.Columns.Add(GetResourceText("Unit_"), 60, HorizontalAlignment.Left)
        lvArt1.Columns.Add(GetResourceText("Prix"), 60, HorizontalAlignment.Right)
        CategoryList.Dock = DockStyle.Bottom
        CategoryList.Height = 95
        CategoryList.Sorted = True
        Controls.Add(lvArt1)
        Controls.Add(ArticleTools)
        Controls.Add(CategoryList)
    End Sub

    Private Sub ArticlePanel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LoadArticles()
    End Sub

    ''' <summary>Reads the database MainForm.CurrentListFullPath names (T, M, U, C and A lines) and shows it.</summary>
    Public Sub LoadArticles()
        UtilityHelpers.ClearProducts(ProductList)
        UtilityHelpers.ClearCartEntries(CartList)
        UtilityHelpers.ClearOrders(OrderList)
        UtilityHelpers.ClearCartLines(HistoryList)
        ReDim Counters(2, 0)
        lvArt1.Items.Clear()
        CategoryList.Items.Clear()
        CategoryBox.Items.Clear()
        UnitBox.Items.Clear()
        Dim fields() As String
        Dim column As Integer
        Try
            Dim reader As New StreamReader(MainForm.CurrentListFullPath, System.Text.Encoding.UTF8)
            Dim line As String = reader.ReadLine
            Do Until line Is Nothing
                fields = Split(line, ";")
                Select Case fields(0)
                    Case "T"
                        column = UBound(Counters, 2) + 1
                        ReDim Preserve Counters(2, column)
                        Counters(0, column) = Val(fields(1))
                        Counters(1, column) = Val(fields(2))
                        Counters(2, column) = Val(fields(3))
                    Case "M"
                        DetailData = New Note
                        DetailData.Text = fields(1)
                        DetailData.Number = CInt(fields(2))
                        HistoryList.Add(DetailData, DetailData.Text)
                    Case "U"
                        OptionsData = New DefaultColorStyle
                        OptionsData.Code = fields(0)
                        OptionsData.Label = fields(1)
                        OrderList.Add(OptionsData, OptionsData.Label)
                        UnitBox.Items.Add(OptionsData.Label)
                    Case "C"
                        SecondaryData = New NamedColorStyle
                        SecondaryData.Code = fields(0)
                        SecondaryData.Label = fields(1)
                        SecondaryData.Number = CInt(fields(2))
                        SecondaryData.Red = Val(fields(3))
                        SecondaryData.Green = Val(fields(4))
                        SecondaryData.Blue = Val(fields(5))
                        CartList.Add(SecondaryData, SecondaryData.Label)
                        CategoryList.Items.Add(SecondaryData.Label)
                        CategoryBox.Items.Add(SecondaryData.Label)
                    Case "A"
                        PrimaryData = New Product
                        PrimaryData.Name = fields(1)
                        PrimaryData.Unit = fields(2)
                        PrimaryData.Price = CSng(UtilityHelpers.ParseDecimal(fields(3)))
                        PrimaryData.Category = fields(4)
                        PrimaryData.Discount = CSng(UtilityHelpers.ParseDecimal(fields(5)))
                        ProductList.Add(PrimaryData, PrimaryData.Name)
                End Select
                line = reader.ReadLine
            Loop
            reader.Close()
        Catch
            UtilityHelpers.ShowMessage(GetResourceText("ErreurFichData"))
        End Try
        For Each PrimaryData In ProductList
            Dim row As New ListViewItem(PrimaryData.Name)
            row.SubItems.Add(PrimaryData.Category)
            row.SubItems.Add(PrimaryData.Unit)
            row.SubItems.Add(PrimaryData.Price.ToString("C"))
            SelectCategory(PrimaryData.Category)
            row.BackColor = Color.FromArgb(Red, Green, Blue)
            lvArt1.Items.Add(row)
        Next
        If CategoryBox.Items.Count > 0 Then CategoryBox.SelectedIndex = 0
        If UnitBox.Items.Count > 0 Then UnitBox.SelectedIndex = 0
    End Sub

    Public Sub Reload()
        LoadArticles()
    End Sub

    ''' <summary>Sets Red, Green and Blue to the category's colour, white for an unknown one.</summary>
    Public Sub SelectCategory(ByVal label As String)
        Red = 255 : Green = 255 : Blue = 255
        For Each SecondaryData In CartList
            If SecondaryData.Label = label Then
                Red = SecondaryData.Red : Green = SecondaryData.Green : Blue = SecondaryData.Blue
            End If
        Next
    End Sub

    ''' <summary>Writes the loaded database to fileName in the layout LoadArticles reads, then reloads the bar when asked.</summary>
    Public Sub Save(ByVal fileName As String, ByVal reload As Boolean)
        Dim writer As New StreamWriter(fileName, False, System.Text.Encoding.UTF8)
        For column As Integer = 0 To UBound(Counters, 2)
            If Counters(0, column) <> 0 Then writer.WriteLine("T;" & Counters(0, column) & ";" & Counters(1, column) & ";" & Counters(2, column))
        Next
        For Each DetailData In HistoryList
            writer.WriteLine("M;" & DetailData.Text & ";" & DetailData.Number)
        Next
        For Each OptionsData In OrderList
            writer.WriteLine("U;" & OptionsData.Label)
        Next
        For Each SecondaryData In CartList
            writer.WriteLine("C;" & SecondaryData.Label & ";" & SecondaryData.Number & ";" & SecondaryData.Red & ";" & SecondaryData.Green & ";" & SecondaryData.Blue)
        Next
        For Each PrimaryData In ProductList
            writer.WriteLine("A;" & PrimaryData.Name & ";" & PrimaryData.Unit & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(PrimaryData.Price)) & ";" & PrimaryData.Category & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(PrimaryData.Discount)))
        Next
        writer.Close()
        If reload Then LoadArticles()
    End Sub

    ''' <summary>Puts the double-clicked article on the active list, in its category's colour.</summary>
    Private Sub lvArt1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvArt1.DoubleClick
        If MainForm.ActiveListWindow Is Nothing OrElse lvArt1.SelectedItems.Count = 0 Then Exit Sub
        PrimaryData = ProductList(lvArt1.SelectedItems(0).Text)
        SelectCategory(PrimaryData.Category)
        MainForm.ActiveListWindow.AddArticle(PrimaryData.Name, PrimaryData.Category, PrimaryData.Unit, PrimaryData.Price, Color.FromArgb(Red, Green, Blue))
    End Sub

    ''' <summary>Adds the article typed in the tools to the current database; a blank or used name and a bad price are refused.</summary>
    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddButton.Click
        Dim name As String = Trim(NameBox.Text)
        Dim price As Double
        If name = "" Then
            UtilityHelpers.ShowMessage(GetResourceText("VousDevezNomFich"))
            Exit Sub
        End If
        If ListViewHelper.ContainsItemText(lvArt1, name) Then
            UtilityHelpers.ShowMessage(GetResourceText("AutreArticleDejaNom"))
            Exit Sub
        End If
        Try
            price = UtilityHelpers.ParseDecimal(PriceBox.Text)
        Catch ex As FormatException
            UtilityHelpers.ShowMessage(GetResourceText("PrixInvalide"))
            Exit Sub
        End Try
        PrimaryData = New Product
        PrimaryData.Name = name
        PrimaryData.Unit = UnitBox.Text
        PrimaryData.Category = CategoryBox.Text
        PrimaryData.Price = CSng(price)
        ProductList.Add(PrimaryData, name)
        SaveAndShow()
        NameBox.Clear()
        PriceBox.Clear()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteButton.Click
        If lvArt1.SelectedItems.Count = 0 Then Exit Sub
        ProductList.Remove(lvArt1.SelectedItems(0).Text)
        SaveAndShow()
    End Sub

    ''' <summary>Writes the change to the current database, reloads the bar and updates its title.</summary>
    Private Sub SaveAndShow()
        Save(MainForm.CurrentListFullPath, True)
        ShowTitle()
    End Sub

    ''' <summary>Titles the bar with the current database and its article count.</summary>
    Friend Sub ShowTitle()
        For Each f As Form In Application.OpenForms
            If TypeOf f Is MainForm Then CType(f, MainForm).UpdateListBarTitle(Mid(MainForm.ListFolder, 2), lvArt1.Items.Count)
        Next
    End Sub
End Class
