''' <summary>
''' The MDI child that holds one shopping list: a row per article with its category, quantity,
''' unit, unit price and total, in the category's colour.
''' </summary>
Public Class ListWindow
    Inherits RootForm

    Public WithEvents ItemsListView As New ListView
    Public FilePath As String = ""
    Public IsNewList As Boolean = True
    Public IsModified As Boolean
    ''' <summary>Set False by MainForm.SaveListToPath when the user declines the save dialog.</summary>
    Public Shared SaveAccepted As Boolean = True

    Public Sub New()
        MyBase.New()
        ItemsListView.Dock = DockStyle.Fill
        ItemsListView.View = View.Details
        ItemsListView.FullRowSelect = True
        ItemsListView.HideSelection = False
        ItemsListView.Columns.Add(GetLocalizedText("Article_"), 160, HorizontalAlignment.Left)
        ItemsListView.Columns.Add(GetLocalizedText("Categ_"), 110, HorizontalAlignment.Left)
        ItemsListView.Columns.Add(GetLocalizedText("Qte_"), 50, HorizontalAlignment.Right)
        ItemsListView.Columns.Add(GetLocalizedText("Unit_"), 70, HorizontalAlignment.Left)
        ItemsListView.Columns.Add(GetLocalizedText("Prix"), 80, HorizontalAlignment.Right)
        ItemsListView.Columns.Add(GetLocalizedText("Total"), 80, HorizontalAlignment.Right)
        Controls.Add(ItemsListView)
    End Sub

    ''' <summary>Adds a row for the article, or raises its quantity by one when it is already listed.</summary>
    Public Sub AddArticle(ByVal name As String, ByVal category As String, ByVal unit As String, ByVal price As Single, ByVal rowColor As Color)
        Dim row As ListViewItem = Nothing
        For Each item As ListViewItem In ItemsListView.Items
            If item.Text = name Then row = item
        Next
        If row Is Nothing Then
            row = New ListViewItem(name)
            row.SubItems.Add(category)
            row.SubItems.Add("0")
            row.SubItems.Add(unit)
            row.SubItems.Add(price.ToString("C"))
            row.SubItems.Add("")
            row.BackColor = rowColor
            ItemsListView.Items.Add(row)
        End If
        Dim quantity As Single = CSng(UtilityHelpers.ParseDecimal(row.SubItems(2).Text)) + 1
        row.SubItems(2).Text = CStr(quantity)
        row.SubItems(5).Text = (quantity * UnitPrice(row)).ToString("C")
        IsModified = True
    End Sub

    ''' <summary>The unit price a row shows as currency.</summary>
    Private Function UnitPrice(ByVal row As ListViewItem) As Single
        Return Single.Parse(row.SubItems(4).Text, Globalization.NumberStyles.Currency)
    End Function

    ''' <summary>Writes the rows to FilePath in the layout MainForm.OpenList reads back.</summary>
    Public Sub SaveToFile()
        Dim writer As New IO.StreamWriter(FilePath, False, System.Text.Encoding.UTF8)
        For Each row As ListViewItem In ItemsListView.Items
            writer.WriteLine("L;" & row.Text & ";" & row.SubItems(1).Text & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(row.SubItems(2).Text) & ";" & row.SubItems(3).Text & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(UnitPrice(row))) & ";" & _
                row.BackColor.R & ";" & row.BackColor.G & ";" & row.BackColor.B)
        Next
        writer.Close()
        IsModified = False
    End Sub

    ''' <summary>Writes each row as L;name;unit;unit price;category;quantity, the order ApplyPendingImport reads.</summary>
    Public Sub WriteHeader(ByVal writer As IO.StreamWriter)
        For Each row As ListViewItem In ItemsListView.Items
            writer.WriteLine("L;" & row.Text & ";" & row.SubItems(3).Text & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(CStr(UnitPrice(row))) & ";" & row.SubItems(1).Text & ";" & _
                UtilityHelpers.NormalizeDecimalSeparator(row.SubItems(2).Text))
        Next
    End Sub

    ''' <summary>Saves an imported list to the FilePath MainForm has just set.</summary>
    Public Sub FinishImport(ByVal window As ListWindow)
        window.SaveToFile()
    End Sub

    Private Sub ItemsListView_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ItemsListView.KeyDown
        If e.KeyCode = Keys.Delete AndAlso ItemsListView.SelectedItems.Count > 0 Then
            For Each row As ListViewItem In ItemsListView.SelectedItems
                row.Remove()
            Next
            IsModified = True
        End If
    End Sub

    ''' <summary>A modified list asks Yes / No / Cancel; Yes saves, and a declined save keeps the window open.</summary>
    Private Sub ListWindow_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not IsModified Then Exit Sub
        Dim Box As New MessBox.MessageDialog
        Select Case Box.Show(GetLocalizedText("SauverModifs") & " """ & Text & """", "", MessBox.MessageButtons.CancelYesNo, MainForm.AppTitle)
            Case MessBox.MessageResult.Yes
                SaveAccepted = True
                CType(MdiParent, MainForm).SaveListToPath(Me, False)
                e.Cancel = Not SaveAccepted
            Case MessBox.MessageResult.No
            Case Else
                e.Cancel = True
        End Select
    End Sub
End Class
