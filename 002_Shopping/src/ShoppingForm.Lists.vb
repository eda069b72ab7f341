' Runs the options window of the shopping program. It loads a semicolon-separated data file into
' product, category, unit and shop collections and into the Placements table, shows them in list
' views, and writes them back on save. Each record begins with a code letter (T, M, U, C or A),
' and LoadData and SaveData must agree on the field layout for each one. Edits land in the list
' views first, and the Read...FromList methods rebuild the collections from them. Placements is
' rebuilt for the selected shop after every category move, while _hasChanges and the Apply button
' track unsaved work until SaveChanges or SaveAndClose persists it.
Imports MessBox
Imports System.IO
Imports DevComponents.DotNetBar
Partial Public Class ShoppingForm
    Inherits RootForm

    ''' <summary>
    ''' Prepares the window in a fixed order. It narrows the tabs, loads the data file, fills the
    ''' lists from the loaded collections, copies settings from MainForm into the controls, then
    ''' disables every button that needs a selection. The lists must be filled after LoadData,
    ''' because they read the collections it builds.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With key "C" or "U" only the category or unit tab stays visible. Any other key leaves
        ' every tab in place.
        Select Case _selectedItemKey
            Case "C"
                OptionsTabs.TabPages.Clear()
                OptionsTabs.TabPages.Add(CategTab)
            Case "U"
                OptionsTabs.TabPages.Clear()
                OptionsTabs.TabPages.Add(UnitTab)
        End Select
        LoadData(DataFilePath)
        FillCategoryList()
        FillUnitList()
        ' Maps StartupAction "1", "2" and "3" onto the three radios. Any other value leaves the
        ' radios as the designer set them.
        Select Case MainForm.StartupAction
            Case "1"
                NoListRadio.Checked = True
            Case "2"
                NewListRadio.Checked = True
            Case "3"
                LastListRadio.Checked = True
        End Select
        ' Only the exact value "0" unchecks the box. Any other text, including an empty string,
        ' checks it.
        If MainForm.ServerSyncEnabled = "0" Then
            CheckInternetBox.Checked = False
        Else
            CheckInternetBox.Checked = True
        End If
        UsedVersionValueLabel.Text = MainForm.AppTitle
        AvailableVersionValueLabel.Text = MainForm.AvailableVersion
        ' The shop list, with its per-shop category order, is filled only in shop mode "S".
        If RootForm.ShopCode = "S" Then
            FillShopList()
        End If
        SaveFolderTextBox.Text = MainForm.DefaultDirectory
        FolderPathBox.Text = MainForm.ImportDirectory
        UtilityHelpers.SetPanelEnabled(ApplyButton, False)
        UtilityHelpers.SetPanelEnabled(EditCategButton, False)
        UtilityHelpers.SetPanelEnabled(DeleteCategButton, False)
        UtilityHelpers.SetPanelEnabled(CategColorButton, False)
        UtilityHelpers.SetPanelEnabled(EditUnitButton, False)
        UtilityHelpers.SetPanelEnabled(DeleteUnitButton, False)
        UtilityHelpers.SetPanelEnabled(EditShopButton, False)
        UtilityHelpers.SetPanelEnabled(DeleteShopButton, False)
        UtilityHelpers.SetPanelEnabled(MoveDownButton, False)
        UtilityHelpers.SetPanelEnabled(MoveUpButton, False)
        ' Cleared last so that ConfirmClose closes without asking until an actual edit sets the
        ' flag again.
        _hasChanges = False
    End Sub

    ''' <summary>
    ''' Rebuilds every collection from the file at NomFichier, reading it as UTF-8 one line at a
    ''' time until ReadLine returns Nothing. Each line is split on ";" and dispatched on its first
    ''' field, and lines with an unknown code or blank lines fall through the Select and are
    ''' skipped. Any exception jumps to the Catch, which shows a localized message and ends the
    ''' whole application with End. That includes a missing file and a line with too few fields
    ''' (index out of range).
    ''' </summary>
    Public Sub LoadData(ByVal NomFichier As String)
        UtilityHelpers.ClearCollection(Products)
        UtilityHelpers.ClearCollection(Categories)
        UtilityHelpers.ClearCollection(Units)
        UtilityHelpers.ClearCollection(_shops)
        ' Column 0 starts as an all-zero row. SaveData skips columns whose shop number is 0, so
        ' this placeholder is never written back.
        ReDim Placements(2, 0)
        Dim ligneFichier As String
        Dim fichierLecture As StreamReader
        Dim mots() As String
        Dim unNewCateg As NamedColorStyle
        Dim unNewUnite As DefaultColorStyle
        Dim unNewLocalisation As Note
        Dim troNouveau As Integer
        Dim prChNouveau As Product

        Try
            fichierLecture = New StreamReader(NomFichier, System.Text.Encoding.UTF8)
            Do
                ligneFichier = fichierLecture.ReadLine
                If Not ligneFichier Is Nothing Then
                    mots = Split(ligneFichier, ";")
                    Select Case mots(0)
                        Case "T"
                            ' Preserve can only grow the last dimension, which is why Placements
                            ' is laid out as (field, column). Each column holds shop number,
                            ' category number and position. For example, "T;2;5;1" adds the column
                            ' (2, 5, 1): category 5 is first for shop 2.
                            troNouveau = UBound(Placements, 2) + 1
                            ReDim Preserve Placements(2, troNouveau)
                            Placements(0, troNouveau) = Val(mots(1))
                            Placements(1, troNouveau) = Val(mots(2))
                            Placements(2, troNouveau) = Val(mots(3))
                        Case "M"
                            unNewLocalisation = New Note
                            unNewLocalisation.Text = mots(1)
                            unNewLocalisation.Number = mots(2)
                            ' _shopCounter ends as the highest shop number read. AddShop hands out
                            ' the next one.
                            If unNewLocalisation.Number > _shopCounter Then
                                _shopCounter = unNewLocalisation.Number
                            End If
                            _shops.Add(unNewLocalisation, unNewLocalisation.Text)
                        Case "A"
                            prChNouveau = New Product
                            prChNouveau.Name = mots(1)
                            prChNouveau.Unit = mots(2)
                            ' In shop mode "S" a product line carries a price as field 3, which
                            ' shifts category and discount one field right. For example,
                            ' "A;Milk;L;1.5;3;0" gives price 1.5, category 3 and discount 0.
                            ' Without "S", "A;Milk;L;3;0" gives category 3 and discount 0.
                            If RootForm.ShopCode = "S" Then
                                prChNouveau.Price = CSng(UtilityHelpers.ParseDecimal(mots(3)))
                                prChNouveau.Category = mots(4)
                                prChNouveau.Discount = CSng(UtilityHelpers.ParseDecimal(mots(5)))
                            Else
                                prChNouveau.Category = mots(3)
                                prChNouveau.Discount = CSng(UtilityHelpers.ParseDecimal(mots(4)))
                            End If
                            Products.Add(prChNouveau, prChNouveau.Name)
                        Case "C"
                            unNewCateg = New NamedColorStyle
                            unNewCateg.Code = mots(0)
                            unNewCateg.Label = mots(1)
                            unNewCateg.Number = mots(2)
                            ' CategoryCounter ends as the highest category number read.
                            ' FillOrderList uses it as the largest position it looks for.
                            If unNewCateg.Number > CategoryCounter Then
                                CategoryCounter = unNewCateg.Number
                            End If
                            ' Val turns non-numeric text into 0, so a damaged colour field yields
                            ' 0 rather than an error.
                            unNewCateg.Red = Val(mots(3))
                            unNewCateg.Green = Val(mots(4))
                            unNewCateg.Blue = Val(mots(5))
                            Categories.Add(unNewCateg, unNewCateg.Label)
                        Case "U"
                            unNewUnite = New DefaultColorStyle
                            unNewUnite.Code = mots(0)
                            unNewUnite.Label = mots(1)
                            If unNewUnite.Number > UnitCounter Then
                                UnitCounter = unNewUnite.Number
                            End If
                            Units.Add(unNewUnite, unNewUnite.Label)
                    End Select
                End If
            Loop Until ligneFichier Is Nothing
            fichierLecture.Close()
        Catch
            Dim MsgErreur As String = GetLocalizedText("ErreurFichData")
            UtilityHelpers.ShowMessage(MsgErreur)
            End
        End Try
    End Sub

    ''' <summary>
    ''' Writes records in the order T, M, U, C, A, one per line with ";" between fields, overwriting
    ''' any existing file. Each record's fields mirror what LoadData reads back for the same
    ''' ShopCode, which keeps the price column consistent between the two. Unit records hold only
    ''' the label.
    ''' </summary>
    Private Sub SaveData(ByVal NomFichier As String)
        Dim LignePourEcrire As String
        Dim fichierEcriture As New StreamWriter(NomFichier, False)
        Dim ind As Integer
        For ind = 0 To UBound(Placements, 2)
            ' Columns with shop number 0 are skipped, which drops the placeholder column that
            ' LoadData creates at index 0.
            If Placements(0, ind) <> 0 Then
                LignePourEcrire = "T;" & Placements(0, ind)
                LignePourEcrire = LignePourEcrire & ";" & Placements(1, ind)
                LignePourEcrire = LignePourEcrire & ";" & Placements(2, ind)
                fichierEcriture.WriteLine(LignePourEcrire)
            End If
        Next
        For Each _currentShop In _shops
            LignePourEcrire = "M;" & _currentShop.Text
            LignePourEcrire = LignePourEcrire & ";" & _currentShop.Number
            fichierEcriture.WriteLine(LignePourEcrire)
        Next
        For Each _currentUnit In Units
            LignePourEcrire = "U;" & _currentUnit.Label
            fichierEcriture.WriteLine(LignePourEcrire)
        Next
        For Each _currentCategory In Categories
            LignePourEcrire = "C;" & _currentCategory.Label
            LignePourEcrire = LignePourEcrire & ";" & _currentCategory.Number
            LignePourEcrire = LignePourEcrire & ";" & _currentCategory.Red
            LignePourEcrire = LignePourEcrire & ";" & _currentCategory.Green
            LignePourEcrire = LignePourEcrire & ";" & _currentCategory.Blue
            fichierEcriture.WriteLine(LignePourEcrire)
        Next
        For Each CurrentProduct In Products
            LignePourEcrire = "A;" & CurrentProduct.Name
            LignePourEcrire = LignePourEcrire & ";" & CurrentProduct.Unit
            ' The price is written only in shop mode "S", matching the extra field LoadData
            ' expects in that mode.
            If RootForm.ShopCode = "S" Then
                LignePourEcrire = LignePourEcrire & ";" & UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentProduct.Price))
            End If
            LignePourEcrire = LignePourEcrire & ";" & CurrentProduct.Category
            ' Decimals go through NormalizeDecimalSeparator here and through ParseDecimal on load,
            ' so both sides use the same separator handling.
            LignePourEcrire = LignePourEcrire & ";" & UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentProduct.Discount))
            fichierEcriture.WriteLine(LignePourEcrire)
        Next
        fichierEcriture.Close()
    End Sub

    ''' <summary>
    ''' Saves only if both folder checks return True. If the first check passes but the second
    ''' fails, DefaultDirectory is already updated but nothing is written and the window stays open.
    ''' The order matters: names are synced, the data file and the settings are written, and then
    ''' the main articles view reloads from the new file before the window closes.
    ''' </summary>
    Private Sub SaveAndClose(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        If EnsureFolderExists(SaveFolderTextBox.Text, GetLocalizedText("ChoisissezRepEnr"), _
        GetLocalizedText("RepEnregChoisi")) = True Then
            MainForm.DefaultDirectory = SaveFolderTextBox.Text
            If EnsureFolderExists(FolderPathBox.Text, _
            GetLocalizedText("ChoisissezRepSync"), GetLocalizedText("RepSyncChoisi")) = _
            True Then
                MainForm.ImportDirectory = _
                FolderPathBox.Text
                SyncCategoryNames()
                SyncUnitNames()
                SaveData(MainForm.DatabasePath)
                ConfigFile.Save(MainForm.AppDirectory & MainForm.SettingsFileName)
                MainForm.ArticlesView.Reload()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when _hasChanges is set. Cancel keeps the window open. Closing
    ''' never saves, so in-memory edits are dropped unless SaveChanges ran.
    ''' </summary>
    Private Sub ConfirmClose(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        If _hasChanges Then
            Dim MessChoix As New MessBox.MessageDialog
            Dim TxtChoix As String = GetLocalizedText("VoulezVousQuitter")
            Dim result As MessBox.MessageResult
            result = MessChoix.Show(TxtChoix, "", MessageButtons.CancelOK, MainForm.AppTitle)
            If result = MessBox.MessageResult.Cancel Then
                Exit Sub
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same save sequence as SaveAndClose, except that the window stays open. Apply is disabled and
    ''' _hasChanges is cleared, so a later Cancel closes without asking.
    ''' </summary>
    Private Sub SaveChanges(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.Click
        If EnsureFolderExists(SaveFolderTextBox.Text, GetLocalizedText("ChoisissezRepEnr"), _
        GetLocalizedText("RepEnregChoisi")) = True Then
            MainForm.DefaultDirectory = SaveFolderTextBox.Text
            If EnsureFolderExists(FolderPathBox.Text, _
            GetLocalizedText("ChoisissezRepSync"), GetLocalizedText("RepSyncChoisi")) = _
            True Then
                MainForm.ImportDirectory = _
                FolderPathBox.Text
                SyncCategoryNames()
                SyncUnitNames()
                SaveData(MainForm.DatabasePath)
                ConfigFile.Save(MainForm.AppDirectory & MainForm.SettingsFileName)
                MainForm.ArticlesView.Reload()
                UtilityHelpers.SetPanelEnabled(ApplyButton, False)
                _hasChanges = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each row shows the label, with the number in sub-item 1 and the label again in sub-item 2.
    ''' The row's background is the category colour. ReadCategoriesFromList reads text, sub-item 1
    ''' and BackColor back, so these must stay in these places.
    ''' </summary>
    Private Sub FillCategoryList()
        CategListView.Items.Clear()
        CategListView.BeginUpdate()
        For Each _currentCategory In Categories
            ' Tag keeps the category object, so handlers can reach it from the row.
            Dim unItemTypesec As New ListViewItem(_currentCategory.Label)
            unItemTypesec.SubItems.Add(CStr(_currentCategory.Number))
            unItemTypesec.SubItems.Add(_currentCategory.Label)
            unItemTypesec.BackColor = _
            System.Drawing.Color.FromArgb(_currentCategory.Red, _currentCategory.Green, _currentCategory.Blue)
            unItemTypesec.Tag = _currentCategory
            CategListView.Items.Add(unItemTypesec)
        Next
        CategListView.EndUpdate()
    End Sub

    Private Sub CategorySelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategListView.SelectedIndexChanged
        ' The edit, delete and colour buttons work on one category, so they are enabled only for
        ' exactly one selected row.
        If CategListView.SelectedItems.Count = 1 Then
            UtilityHelpers.SetPanelEnabled(EditCategButton, True)
            UtilityHelpers.SetPanelEnabled(DeleteCategButton, True)
            UtilityHelpers.SetPanelEnabled(CategColorButton, True)
        Else
            UtilityHelpers.SetPanelEnabled(EditCategButton, False)
            UtilityHelpers.SetPanelEnabled(DeleteCategButton, False)
            UtilityHelpers.SetPanelEnabled(CategColorButton, False)
        End If
    End Sub

    Private Sub OnNewCategoryClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewCategButton.Click
        AddCategory()
    End Sub

    ''' <summary>
    ''' Discards Categories and rebuilds it from the list view rows in display order, taking the
    ''' colour from each row's BackColor. Each row's Tag is reset to the new object so that Tag and
    ''' collection entry refer to the same instance.
    ''' </summary>
    Public Sub ReadCategoriesFromList()
        UtilityHelpers.ClearCollection(Categories)
        Dim ind As Integer
        Dim uneCateg As NamedColorStyle
        For ind = 0 To CategListView.Items.Count - 1
            uneCateg = New NamedColorStyle
            uneCateg.Code = "C"
            uneCateg.Label = CategListView.Items(ind).Text
            ' Val gives 0 when sub-item 1 is not numeric.
            uneCateg.Number = Val(CategListView.Items(ind).SubItems(1).Text)
            uneCateg.Red = CategListView.Items(ind).BackColor.R
            uneCateg.Green = CategListView.Items(ind).BackColor.G
            uneCateg.Blue = CategListView.Items(ind).BackColor.B
            Categories.Add(uneCateg, uneCateg.Label)
            CategListView.Items(ind).Tag = uneCateg
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds Units from the row texts in display order and re-tags each row with its new object.
    ''' Only the label and the "U" code are carried over.
    ''' </summary>
    Public Sub ReadUnitsFromList()
        UtilityHelpers.ClearCollection(Units)
        Dim ind As Integer
        Dim uneUnite As DefaultColorStyle
        For ind = 0 To UnitListView.Items.Count - 1
            uneUnite = New DefaultColorStyle
            uneUnite.Code = "U"
            uneUnite.Label = UnitListView.Items(ind).Text
            Units.Add(uneUnite, uneUnite.Label)
            UnitListView.Items(ind).Tag = uneUnite
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds _shops from the rows. CInt throws on non-numeric text in sub-item 1, unlike the Val
    ''' used for categories.
    ''' </summary>
    Public Sub ReadShopsFromList()
        UtilityHelpers.ClearCollection(_shops)
        Dim ind As Integer
        Dim unMagas As Note
        For ind = 0 To ShopListView.Items.Count - 1
            unMagas = New Note
            unMagas.Number = CInt(ShopListView.Items(ind).SubItems(1).Text)
            unMagas.Text = ShopListView.Items(ind).Text
            _shops.Add(unMagas, unMagas.Text)
            ShopListView.Items(ind).Tag = unMagas
        Next
    End Sub

    Private Sub OnDeleteCategoryButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteCategButton.Click
        DeleteCategory()
    End Sub

    ''' <summary>
    ''' Same row layout as FillCategoryList, without colours: label, number in sub-item 1, label in
    ''' sub-item 2.
    ''' </summary>
    Private Sub FillUnitList()
        UnitListView.Items.Clear()
        UnitListView.BeginUpdate()
        For Each _currentUnit In Units
            Dim unItemUnite As New ListViewItem(_currentUnit.Label)
            unItemUnite.SubItems.Add(CStr(_currentUnit.Number))
            unItemUnite.SubItems.Add(_currentUnit.Label)
            unItemUnite.Tag = _currentUnit
            UnitListView.Items.Add(unItemUnite)
        Next
        UnitListView.EndUpdate()
    End Sub

    Private Sub UnitSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitListView.SelectedIndexChanged
        If UnitListView.SelectedItems.Count = 1 Then
            UtilityHelpers.SetPanelEnabled(EditUnitButton, True)
            UtilityHelpers.SetPanelEnabled(DeleteUnitButton, True)
        Else
            UtilityHelpers.SetPanelEnabled(EditUnitButton, False)
            UtilityHelpers.SetPanelEnabled(DeleteUnitButton, False)
        End If
    End Sub

    Private Sub SetUnitControlsEnabled(ByVal enabled As Boolean)
        UtilityHelpers.SetPanelEnabled(EditUnitButton, enabled)
        UtilityHelpers.SetPanelEnabled(DeleteUnitButton, enabled)
    End Sub

    Private Sub OnDeleteUnitButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteUnitButton.Click
        DeleteUnit()
    End Sub

    Private Sub OnNewUnitButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewUnitButton.Click
        AddUnit()
    End Sub

    ''' <summary>
    ''' Each shop row keeps its number in sub-item 1. ShopSelectionChanged and DeleteShop read it
    ''' back with Val.
    ''' </summary>
    Public Sub FillShopList()
        ShopListView.Items.Clear()
        ShopListView.BeginUpdate()
        For Each _currentShop In _shops
            Dim unItemLocal As New ListViewItem(_currentShop.Text)
            unItemLocal.SubItems.Add(CStr(_currentShop.Number))
            unItemLocal.Tag = _currentShop
            ShopListView.Items.Add(unItemLocal)
        Next
        ShopListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Name, number and index are captured from the focused row before the selection is cleared, so
    ''' they do not depend on the selection afterwards. If ConfirmAndRemoveItem returns False,
    ''' nothing else changes. Otherwise _shops is rebuilt from the list, that shop's placements are
    ''' cleared, and the order panel is emptied because no shop is selected any more.
    ''' </summary>
    Private Sub DeleteShop(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteShopButton.Click
        If ShopListView.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim selIndex As Integer
        Dim selNom As String = ShopListView.FocusedItem.Text
        Dim selNum As Integer = Val(ShopListView.FocusedItem.SubItems(1).Text)
        selIndex = ShopListView.FocusedItem.Index
        ListViewHelper.ClearListSelection(ShopListView)
        If Not ConfirmAndRemoveItem(ShopListView, selNom, selIndex) Then Exit Sub
        ReadShopsFromList()
        ClearPlacementsFor(selNum)
        CategOrderListView.Items.Clear()
        CategOrderListView.Columns.Item(0).Text = GetLocalizedText("OrdreCateg")
        UtilityHelpers.SetPanelEnabled(DeleteShopButton, False)
        SetOrderControlsEnabled(False)
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True
    End Sub

    ''' <summary>
    ''' The move buttons are disabled on every selection change and come back only when an order row
    ''' is picked. Exactly one selected shop loads its category order and titles the order column
    ''' with the shop name; otherwise only the shop buttons are disabled.
    ''' </summary>
    Private Sub ShopSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShopListView.SelectedIndexChanged
        SetOrderControlsEnabled(False)
        If ShopListView.SelectedItems.Count = 1 Then
            CategOrderListView.Columns.Item(0).Text = ShopListView.FocusedItem.Text
            ' _selectedShopNumber holds the selected shop's number. AppendOrderToPlacements writes
            ' placements under it, so a shop must be selected before categories are moved.
            _selectedShopNumber = Val(ShopListView.FocusedItem.SubItems(1).Text)
            FillOrderList(_selectedShopNumber)
            SetPanelsEnabled(True)
            UtilityHelpers.SetPanelEnabled(EditShopButton, True)
            UtilityHelpers.SetPanelEnabled(DeleteShopButton, True)
        Else
            UtilityHelpers.SetPanelEnabled(EditShopButton, False)
            UtilityHelpers.SetPanelEnabled(DeleteShopButton, False)
        End If
    End Sub

    Private Sub AddShop(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewShopButton.Click
        Dim ChoixNomMagas As New MessBox.MessageDialog
        Dim TexteChoix As String
        Dim resultNomMagas As MessBox.MessageResult
        Dim nNomMagas As String
        Dim unNouvelMagas As Note
        Dim unItemMagas As ListViewItem
        TexteChoix = GetLocalizedText("NomMagas:")
        resultNomMagas = ChoixNomMagas.Show(TexteChoix, "", nNomMagas, True, "", _
            MessBox.MessageButtons.CancelOK, GetLocalizedText("Nouveau"))
        If resultNomMagas = MessBox.MessageResult.Cancel Then
            Exit Sub
        Else
            ' Rejecting a duplicate name here avoids a duplicate-key error in _shops.Add,
            ' which is keyed by shop name.
            If ListViewHelper.ContainsItemText(ShopListView, nNomMagas) Then
                Dim MsgErreur As String = GetLocalizedText("AutreMagasDejaNom")
                UtilityHelpers.ShowMessage(MsgErreur)
                Exit Sub
            End If
            ' _shopCounter is never lowered here, so a removed shop's number is not handed out
            ' again.
            _shopCounter = _shopCounter + 1
            unNouvelMagas = New Note
            unNouvelMagas.Text = nNomMagas
            unNouvelMagas.Number = _shopCounter
            _shops.Add(unNouvelMagas, unNouvelMagas.Text)
            ShopListView.BeginUpdate()
            unItemMagas = New ListViewItem(unNouvelMagas.Text)
            unItemMagas.SubItems.Add(CStr(unNouvelMagas.Number))
            unItemMagas.Tag = unNouvelMagas
            ShopListView.Items.Add(unItemMagas)
            ShopListView.EndUpdate()
            _hasChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Lists the categories in the stored order for shop selNumSuivant. Positions 1 to
    ''' CategoryCounter are scanned in turn, and for each position every matching Placements column
    ''' for this shop adds its category. Categories with no placement follow in collection order.
    ''' For example, columns (2, 5, 1) and (2, 3, 2) for shop 2 list category 5, then 3, then all
    ''' the rest. Sub-item 1 holds the category number, which AppendOrderToPlacements reads back.
    ''' </summary>
    Private Sub FillOrderList(ByVal selNumSuivant As Integer)
        CategOrderListView.Items.Clear()
        CategOrderListView.BeginUpdate()
        Dim ind As Integer
        For indNumTypeSec As Integer = 1 To CategoryCounter
            For ind = 0 To UBound(Placements, 2)
                If Placements(2, ind) = indNumTypeSec Then
                    If Placements(0, ind) = selNumSuivant Then
                        For Each _currentCategory In Categories
                            If _currentCategory.Number = Placements(1, ind) Then
                                Dim unItemTypesec As New ListViewItem(_currentCategory.Label)
                                unItemTypesec.SubItems.Add(CStr(_currentCategory.Number))
                                unItemTypesec.SubItems.Add(CStr(selNumSuivant))
                                unItemTypesec.BackColor = _
                                System.Drawing.Color.FromArgb(_currentCategory.Red, _
                                _currentCategory.Green, _currentCategory.Blue)
                                CategOrderListView.Items.Add(unItemTypesec)
                                ' IsPlaced marks a category as already listed so the second loop
                                ' does not add it again.
                                _currentCategory.IsPlaced = True
                            End If
                        Next
                    End If
                End If
            Next
        Next
        For Each _currentCategory In Categories
            If Not _currentCategory.IsPlaced Then
                Dim unItemTypesec As New ListViewItem(_currentCategory.Label)
                unItemTypesec.BackColor = _
                System.Drawing.Color.FromArgb(_currentCategory.Red, _
                _currentCategory.Green, _currentCategory.Blue)
                unItemTypesec.SubItems.Add(CStr(_currentCategory.Number))
                unItemTypesec.SubItems.Add(CStr(selNumSuivant))
                CategOrderListView.Items.Add(unItemTypesec)
            Else
                ' IsPlaced is reset here for placed categories, so the flag is back to False for
                ' every category before the next call.
                _currentCategory.IsPlaced = False
            End If
        Next
        CategOrderListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Any selection change enables both buttons, even when nothing is selected. MoveListItem then
    ''' ignores the click unless exactly one row is selected.
    ''' </summary>
    Private Sub ShowOrderPanels(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategOrderListView.SelectedIndexChanged
        UtilityHelpers.SetPanelEnabled(MoveUpButton, True)
        UtilityHelpers.SetPanelEnabled(MoveDownButton, True)
    End Sub

    ''' <summary>
    ''' Moves the focused row by iVers (-1 up, 1 down). It swaps text, sub-item 1 and background
    ''' colour with the neighbour rather than moving ListViewItem objects, and then selects and
    ''' focuses the neighbour so the highlight follows the content. For example, with row 3 focused
    ''' and iVers -1, rows 2 and 3 exchange content and row 2 becomes selected. Tags and sub-item 2
    ''' are not swapped; in the order list sub-item 2 is the same shop number on every row.
    ''' </summary>
    Public Sub MoveListItem(ByVal liste As System.Windows.Forms.ListView, _
    ByVal iVers As Integer)
        Dim selNomIT As String
        Dim selCouleurIT As System.Drawing.Color
        Dim selNumIT As String
        Dim selIndex As Integer
        With liste
            If .SelectedItems.Count <> 1 Then
                Exit Sub
            End If
            selIndex = .FocusedItem.Index
            ' The first row cannot move up and the last cannot move down. Both cases return before
            ' any index goes out of range.
            If selIndex = 0 And iVers = -1 Then
                Exit Sub
            End If
            If selIndex = liste.Items.Count - 1 And _
            iVers = 1 Then
                Exit Sub
            End If
            selNomIT = .FocusedItem.Text
            selNumIT = .FocusedItem.SubItems(1).Text
            selCouleurIT = .FocusedItem.BackColor
            .BeginUpdate()
            .Items(selIndex).Text = .Items(selIndex + iVers).Text
            .Items(selIndex).SubItems(1).Text = _
            .Items(selIndex + iVers).SubItems(1).Text
            .Items(selIndex).BackColor = _
            .Items(selIndex + iVers).BackColor
            .Items(selIndex + iVers).Text = selNomIT
            .Items(selIndex + iVers).SubItems(1).Text = selNumIT
            .Items(selIndex + iVers).BackColor = selCouleurIT
            .Items(selIndex + iVers).Selected = True
            .Items(selIndex + iVers).Focused = True
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' After swapping, the displayed order is written into Placements at once, so the stored order
    ''' always matches the list.
    ''' </summary>
    Private Sub MoveItemUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveUpButton.Click
        MoveListItem(CategOrderListView, -1)
        AppendOrderToPlacements()
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True
    End Sub

    Private Sub MoveItemDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveDownButton.Click
        MoveListItem(CategOrderListView, 1)
        AppendOrderToPlacements()
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True
    End Sub

    ''' <summary>
    ''' Disabling also clears the order list's selection, so no stale row stays highlighted while
    ''' the buttons are off.
    ''' </summary>
    Private Sub SetOrderControlsEnabled(ByVal enabled As Boolean)
        UtilityHelpers.SetPanelEnabled(MoveUpButton, enabled)
        UtilityHelpers.SetPanelEnabled(MoveDownButton, enabled)
        If Not enabled Then
            ListViewHelper.ClearListSelection(CategOrderListView)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the selected shop's placements with the current list order. One column is appended
    ''' per row, with position = row index + 1. For example, rows showing categories 5, 3 and 7 for
    ''' shop 2 append (2, 5, 1), (2, 3, 2) and (2, 7, 3). It depends on _selectedShopNumber, which
    ''' ShopSelectionChanged sets.
    ''' </summary>
    Private Sub AppendOrderToPlacements()
        ClearPlacementsFor(_selectedShopNumber)
        Dim ind, indNouveau As Integer
        For ind = 0 To CategOrderListView.Items.Count - 1
            indNouveau = UBound(Placements, 2) + 1
            ReDim Preserve Placements(2, indNouveau)
            Placements(0, indNouveau) = _selectedShopNumber
            Placements(1, indNouveau) = Val(CategOrderListView.Items(ind).SubItems(1).Text)
            Placements(2, indNouveau) = ind + 1
        Next
    End Sub

    ''' <summary>
    ''' Reloads the order list for the focused shop row. It needs ShopListView to have a focused
    ''' item, and it reads the shop number from that row's sub-item 1.
    ''' </summary>
    Private Sub RefreshOrderList(ByVal sender As Object, ByVal e As System.EventArgs)
        FillOrderList(CInt(Val(ShopListView.FocusedItem.SubItems(1).Text)))
    End Sub
End Class
