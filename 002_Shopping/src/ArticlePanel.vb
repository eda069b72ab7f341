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

    ''' <summary>
    ''' Each row's text is the article name, and the double-click and delete handlers use that text
    ''' as the key into Products.
    ''' </summary>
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
        ' With DropDownList the Text of this box is always one of its items, or empty when the
        ' database has no categories, and AddButton_Click stores that Text as the article's
        ' category.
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
        ' Sorted keeps the category list alphabetical whatever order the C lines come in.
        CategoryList.Dock = DockStyle.Bottom
        CategoryList.Height = 95
        CategoryList.Sorted = True
        ' The Fill view is added first, so it is docked last and takes the space left between the
        ' tools docked at the top and the categories docked at the bottom.
        Controls.Add(lvArt1)
        Controls.Add(ArticleTools)
        Controls.Add(CategoryList)
    End Sub

    Private Sub ArticlePanel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LoadArticles()
    End Sub

    ''' <summary>Reads the database MainForm.DatabasePath names (T, M, U, C and A lines) and shows it.</summary>
    Public Sub LoadArticles()
        ' Every collection and list is emptied first, so a reload rebuilds the bar from the file
        ' alone and adds each label or name to an empty keyed collection.
        UtilityHelpers.ClearCollection(Products)
        UtilityHelpers.ClearCollection(Categories)
        UtilityHelpers.ClearCollection(Units)
        UtilityHelpers.ClearCollection(Shops)
        ' Placements gets three rows and one empty column 0, so T lines are stored from column 1
        ' on, the first column ClearPlacementsFor examines.
        ReDim Placements(2, 0)
        lvArt1.Items.Clear()
        CategoryList.Items.Clear()
        CategoryBox.Items.Clear()
        UnitBox.Items.Clear()
        Dim fields() As String
        Dim column As Integer
        Try
            Dim reader As New StreamReader(MainForm.DatabasePath, System.Text.Encoding.UTF8)
            Dim line As String = reader.ReadLine
            Do Until line Is Nothing
                fields = Split(line, ";")
                ' Lines with any other first field, blank lines included, match no case and are
                ' skipped.
                Select Case fields(0)
                    Case "T"
                        ' Each T line appends a column: after the ReDim above UBound is 0, so the
                        ' first T line fills column 1 and the second fills column 2.
                        column = UBound(Placements, 2) + 1
                        ReDim Preserve Placements(2, column)
                        ' Val reads a leading number and gives 0 when there is none, and Save
                        ' drops any column whose first value is 0.
                        Placements(0, column) = Val(fields(1))
                        Placements(1, column) = Val(fields(2))
                        Placements(2, column) = Val(fields(3))
                    Case "M"
                        CurrentShop = New Note
                        CurrentShop.Text = fields(1)
                        CurrentShop.Number = CInt(fields(2))
                        Shops.Add(CurrentShop, CurrentShop.Text)
                    Case "U"
                        CurrentUnit = New DefaultColorStyle
                        ' Code keeps the line's own letter, "U" here and "C" for categories, taken
                        ' from fields(0).
                        CurrentUnit.Code = fields(0)
                        CurrentUnit.Label = fields(1)
                        Units.Add(CurrentUnit, CurrentUnit.Label)
                        UnitBox.Items.Add(CurrentUnit.Label)
                    Case "C"
                        CurrentCategory = New NamedColorStyle
                        CurrentCategory.Code = fields(0)
                        CurrentCategory.Label = fields(1)
                        CurrentCategory.Number = CInt(fields(2))
                        CurrentCategory.Red = Val(fields(3))
                        CurrentCategory.Green = Val(fields(4))
                        CurrentCategory.Blue = Val(fields(5))
                        Categories.Add(CurrentCategory, CurrentCategory.Label)
                        CategoryList.Items.Add(CurrentCategory.Label)
                        CategoryBox.Items.Add(CurrentCategory.Label)
                    Case "A"
                        CurrentProduct = New Product
                        CurrentProduct.Name = fields(1)
                        CurrentProduct.Unit = fields(2)
                        CurrentProduct.Price = CSng(UtilityHelpers.ParseDecimal(fields(3)))
                        CurrentProduct.Category = fields(4)
                        CurrentProduct.Discount = CSng(UtilityHelpers.ParseDecimal(fields(5)))
                        Products.Add(CurrentProduct, CurrentProduct.Name)
                End Select
                line = reader.ReadLine
            Loop
            reader.Close()
        Catch
            ' Any exception, such as a missing file, a line with too few fields or a number CInt
            ' cannot convert, ends the reading with this one message; items read before it stay
            ' loaded and are still shown below.
            UtilityHelpers.ShowMessage(GetResourceText("ErreurFichData"))
        End Try
        For Each CurrentProduct In Products
            Dim row As New ListViewItem(CurrentProduct.Name)
            row.SubItems.Add(CurrentProduct.Category)
            row.SubItems.Add(CurrentProduct.Unit)
            row.SubItems.Add(CurrentProduct.Price.ToString("C"))
            ' SelectCategory only sets the shared Red, Green and Blue, so it must run before the
            ' colour is read on the next line.
            SelectCategory(CurrentProduct.Category)
            row.BackColor = Color.FromArgb(Red, Green, Blue)
            lvArt1.Items.Add(row)
        Next
        ' The guards are needed because setting SelectedIndex to 0 on an empty combo box throws.
        If CategoryBox.Items.Count > 0 Then CategoryBox.SelectedIndex = 0
        If UnitBox.Items.Count > 0 Then UnitBox.SelectedIndex = 0
    End Sub

    Public Sub Reload()
        LoadArticles()
    End Sub

    ''' <summary>Sets Red, Green and Blue to the category's colour, white for an unknown one.</summary>
    Public Sub SelectCategory(ByVal label As String)
        ' White is set first, so an unknown label such as a deleted category leaves the row white;
        ' if two categories share a label, the last match in Categories wins.
        Red = 255 : Green = 255 : Blue = 255
        For Each CurrentCategory In Categories
            If CurrentCategory.Label = label Then
                Red = CurrentCategory.Red : Green = CurrentCategory.Green : Blue = CurrentCategory.Blue
            End If
        Next
    End Sub

    ''' <summary>Writes the loaded database to fileName in the layout LoadArticles reads, then reloads the bar when asked.</summary>
    Public Sub Save(ByVal fileName As String, ByVal reload As Boolean)
        ' False overwrites the file instead of appending.
        Dim writer As New StreamWriter(fileName, False, System.Text.Encoding.UTF8)
        For column As Integer = 0 To UBound(Placements, 2)
            ' Column 0 and any column that ClearPlacementsFor zeroed are not written, so on the
            ' next load the remaining T lines fill columns from 1 again.
            If Placements(0, column) <> 0 Then writer.WriteLine("T;" & Placements(0, column) & ";" & Placements(1, column) & ";" & Placements(2, column))
        Next
        For Each CurrentShop In Shops
            writer.WriteLine("M;" & CurrentShop.Text & ";" & CurrentShop.Number)
        Next
        For Each CurrentUnit In Units
            writer.WriteLine("U;" & CurrentUnit.Label)
        Next
        For Each CurrentCategory In Categories
            writer.WriteLine("C;" & CurrentCategory.Label & ";" & CurrentCategory.Number & ";" & CurrentCategory.Red & ";" & CurrentCategory.Green & ";" & CurrentCategory.Blue)
        Next
        For Each CurrentProduct In Products
            ' The field order matches the A case of LoadArticles: name, unit, price, category,
            ' discount.
            writer.WriteLine("A;" & CurrentProduct.Name & ";" & CurrentProduct.Unit & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentProduct.Price)) & ";" & CurrentProduct.Category & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentProduct.Discount)))
        Next
        writer.Close()
        ' Reloading reads back the file just written, so the view and the collections show exactly
        ' what was saved.
        If reload Then LoadArticles()
    End Sub

    ''' <summary>Puts the double-clicked article on the active list, in its category's colour.</summary>
    Private Sub lvArt1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvArt1.DoubleClick
        ' Without an active list window or a selected row the double-click does nothing.
        If MainForm.ActiveListWindow Is Nothing OrElse lvArt1.SelectedItems.Count = 0 Then Exit Sub
        CurrentProduct = Products(lvArt1.SelectedItems(0).Text)
        SelectCategory(CurrentProduct.Category)
        MainForm.ActiveListWindow.AddArticle(CurrentProduct.Name, CurrentProduct.Category, CurrentProduct.Unit, CurrentProduct.Price, Color.FromArgb(Red, Green, Blue))
    End Sub

    ''' <summary>Adds the article typed in the tools to the current database; a blank or used name and a bad price are refused.</summary>
    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddButton.Click
        Dim name As String = Trim(NameBox.Text)
        Dim price As Double
        If name = "" Then
            UtilityHelpers.ShowMessage(GetResourceText("VousDevezNomFich"))
            Exit Sub
        End If
        ' The name is checked against the view, which LoadArticles fills with one row per product,
        ' so a name already used as a Products key is refused before Add.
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
        CurrentProduct = New Product
        CurrentProduct.Name = name
        ' Discount is not set here, so a new article keeps whatever default Product gives it.
        CurrentProduct.Unit = UnitBox.Text
        CurrentProduct.Category = CategoryBox.Text
        CurrentProduct.Price = CSng(price)
        Products.Add(CurrentProduct, name)
        ' Saving and reloading rebuilds the view from the file, which is how the new row appears,
        ' in its category's colour.
        SaveAndShow()
        NameBox.Clear()
        PriceBox.Clear()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteButton.Click
        If lvArt1.SelectedItems.Count = 0 Then Exit Sub
        ' The row text is the product's key in Products.
        Products.Remove(lvArt1.SelectedItems(0).Text)
        SaveAndShow()
    End Sub

    ''' <summary>Writes the change to the current database, reloads the bar and updates its title.</summary>
    Private Sub SaveAndShow()
        Save(MainForm.DatabasePath, True)
        ShowTitle()
    End Sub

    ''' <summary>Titles the bar with the current database and its article count.</summary>
    Friend Sub ShowTitle()
        ' Mid(..., 2) drops the first character of DatabaseFileName, the backslash that
        ' DatabaseEditForm puts in front of the file name.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is MainForm Then CType(f, MainForm).UpdateListBarTitle(Mid(MainForm.DatabaseFileName, 2), lvArt1.Items.Count)
        Next
    End Sub
End Class
