' Handles the command events of the shopping settings form: folder pickers, in-place label edits,
' color changes, adding and deleting categories and units, startup radio buttons and a manual
' online check. Edits are written into the objects held in each ListViewItem.Tag and into the
' Categories, Units and Products collections. Most paths then set _hasChanges and enable
' ApplyButton. Category and unit rows keep their last-synced label in SubItems(2).
' SyncCategoryNames and SyncUnitNames use that label to carry renames into Products, and the
' delete methods use it to refuse an item that is still referenced.
Imports MessBox
Imports System.IO
Partial Public Class ShoppingForm
    Inherits RootForm

    ''' <summary>
    ''' Shadows hides any inherited member named CancelButton behind this DevComponents PanelEx.
    ''' SetPanelsEnabled switches it together with OkButton and ApplyButton.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As DevComponents.DotNetBar.PanelEx

    ''' <summary>
    ''' Setting SaveFolderTextBox.Text below also raises OnSaveFolderChanged, which sets the same flags again.
    ''' </summary>
    Private Sub OnBrowseSaveFolderClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFolderButton.Click
        ' New folders may be created from this picker, unlike the sync folder picker. Seeding
        ' SelectedPath with the current text opens the dialog on the folder already chosen.
        FolderBrowserDialog.ShowNewFolderButton = True
        FolderBrowserDialog.SelectedPath = SaveFolderTextBox.Text

        ' Only OK applies the path. Any other result leaves the text box, ApplyButton and
        ' _hasChanges untouched.
        Dim monresultat As Windows.Forms.DialogResult = FolderBrowserDialog.ShowDialog()
        If monresultat = Windows.Forms.DialogResult.OK Then
            SaveFolderTextBox.Text = FolderBrowserDialog.SelectedPath
            UtilityHelpers.SetPanelEnabled(ApplyButton, True)
            _hasChanges = True
        End If
    End Sub

    Private Sub OnBrowseSyncFolderClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncFolderButton.Click
        ' Folder creation is turned off here, so the dialog only offers folders that already
        ' exist.
        FolderBrowserDialog.ShowNewFolderButton = False
        FolderBrowserDialog.SelectedPath = FolderPathBox.Text

        Dim monresultat As Windows.Forms.DialogResult = FolderBrowserDialog.ShowDialog()
        If monresultat = Windows.Forms.DialogResult.OK Then
            ' Assigning FolderPathBox.Text also raises OnSyncFolderChanged, so the two lines below
            ' repeat flags that the handler has already set.
            FolderPathBox.Text = FolderBrowserDialog.SelectedPath
            UtilityHelpers.SetPanelEnabled(ApplyButton, True)
            _hasChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Runs both for typing and for the assignment in the browse handler, so a path typed by hand
    ''' also enables Apply.
    ''' </summary>
    Private Sub OnSaveFolderChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFolderTextBox.TextChanged
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True
    End Sub
    Private Sub OnSyncFolderChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderPathBox.TextChanged
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True
    End Sub

    ''' <summary>
    ''' Returns True only when the folder at nom already exists or is created after the user answers
    ''' Yes. nomr is the message shown for a blank path. nomcomplet is placed before the localized
    ''' text of the creation prompt.
    ''' </summary>
    Private Function EnsureFolderExists(ByVal nom As String, ByVal nomr As String, ByVal nomcomplet As String) As Boolean
        ' A blank or whitespace-only path is reported with nomr and returns False without touching
        ' the file system.
        If Trim(nom) = "" Then
            UtilityHelpers.ShowMessage(nomr)
            Return False
        End If
        ' The result stays False unless one of the two success branches overwrites it, so a No
        ' answer or a failed creation both return False.
        EnsureFolderExists = False
        Dim dirInfo As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(nom)
        If Not dirInfo.Exists Then
            Dim mb As MessageDialog
            Dim mess As String
            mess = nomcomplet & GetLocalizedText("_nExistePas")
            mess &= vbCrLf & GetLocalizedText("VoulezVousCreer")
            mb = New MessageDialog
            Dim retour As MessageResult = mb.Show(mess, "", MessageButtons.YesNo, MainForm.AppTitle)
            If retour = MessageResult.Yes Then
                Try
                    ' DirectoryInfo.Create also creates missing parent directories. Any exception,
                    ' such as a denied or malformed path, is caught and reported, and the result
                    ' stays False.
                    dirInfo.Create()
                    EnsureFolderExists = True
                Catch ex As Exception
                    mess = GetLocalizedText("ImpossibleCrerRep")
                    UtilityHelpers.ShowMessage(mess)
                End Try
            End If
        Else
            ' The folder already exists, so the user is not prompted.
            EnsureFolderExists = True
        End If
    End Function

    ''' <summary>
    ''' Only an explicit No aborts, and then False is returned. The caller must pass an index taken
    ''' before the list changed.
    ''' </summary>
    Public Function ConfirmAndRemoveItem(ByVal liste As ListView, ByVal sLabel As String, ByVal iIndex As Integer) As Boolean
        Dim mb As MessageDialog
        ' The prompt is the localized question, then the label in double quotes, then " ?". For
        ' example, "Milk" gives the question followed by "Milk" ?.
        Dim mess As String = GetLocalizedText("VoulezSupprimer") & " """
        mess = mess & sLabel & """ ?"
        mb = New MessageDialog
        Dim retour As MessageResult = mb.Show(mess, "", MessageButtons.YesNo, MainForm.AppTitle)
        If retour = MessageResult.No Then Return False
        ' BeginUpdate and EndUpdate suspend redrawing around the removal. RemoveAt throws if
        ' iIndex is outside the current item range.
        liste.BeginUpdate()
        liste.Items.RemoveAt(iIndex)
        liste.EndUpdate()
        Return True
    End Function

    ''' <summary>
    ''' Column 0 is never examined. Each column whose row 0 equals the shop number has all three
    ''' rows set to 0, so Placements needs at least three rows.
    ''' </summary>
    Public Sub ClearPlacementsFor(ByVal iShopNumber As Integer)
        Dim i As Integer
        ' UBound(Placements, 2) is the upper bound of the second dimension, so every column from 1
        ' up to and including that bound is checked.
        For i = 1 To UBound(Placements, 2)
            If Placements(0, i) = iShopNumber Then
                Placements(0, i) = 0
                Placements(1, i) = 0
                Placements(2, i) = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' One flag drives all three panels, so OK, Cancel and Apply are always enabled or disabled
    ''' together.
    ''' </summary>
    Private Sub SetPanelsEnabled(ByVal bValid As Boolean)
        UtilityHelpers.SetPanelEnabled(OkButton, bValid)
        UtilityHelpers.SetPanelEnabled(CancelButton, bValid)
        UtilityHelpers.SetPanelEnabled(ApplyButton, bValid)
    End Sub

    Private Sub OnCategoryLabelEdited(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles CategListView.AfterLabelEdit
        Dim CategEnCours As NamedColorStyle
        Dim sLabel As String
        ' VB's Trim turns a Nothing label, as raised when an edit is abandoned, into "". That
        ' lands in the CancelEdit branch, which keeps the old text.
        sLabel = Trim(e.Label)

        If sLabel = "" Then
            e.CancelEdit = True
        Else
            ' Only the label on the NamedColorStyle is updated. SubItems(2) still holds the old
            ' name, which lets SyncCategoryNames later move products to the new name.
            CategEnCours = CategListView.Items(e.Item).Tag
            CategEnCours.Label = sLabel

            ' As in ChangeCategoryColor and AddCategory, the order list is emptied and the shop
            ' selection is cleared after a category change.
            CategOrderListView.Items.Clear()
            ListViewHelper.ClearListSelection(ShopListView)
            SetPanelsEnabled(True)
            _hasChanges = True
        End If
    End Sub

    Private Sub OnColorClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategColorButton.Click
        ChangeCategoryColor()
    End Sub

    Private Sub OnCategoryBeginEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditCategButton.Click
        ' The edit starts only with exactly one selected item. The result arrives in
        ' OnCategoryLabelEdited.
        If CategListView.SelectedItems.Count = 1 Then
            CategListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnUnitLabelEdited(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles UnitListView.AfterLabelEdit
        Dim UnitEnCours As DefaultColorStyle
        Dim sLabel As String
        sLabel = Trim(e.Label)

        If sLabel = "" Then
            e.CancelEdit = True
        Else
            ' Unit renames only update the DefaultColorStyle label and the panels. They leave the
            ' category order list and the shop selection alone.
            UnitEnCours = UnitListView.Items(e.Item).Tag
            UnitEnCours.Label = sLabel
            SetPanelsEnabled(True)
            _hasChanges = True
        End If
    End Sub

    Private Sub OnUnitBeginEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditUnitButton.Click
        If UnitListView.SelectedItems.Count = 1 Then
            UnitListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnShopLabelEdited(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles ShopListView.AfterLabelEdit
        Dim NoteEnCours As Note
        Dim sLabel As String
        sLabel = Trim(e.Label)

        If sLabel = "" Then
            e.CancelEdit = True
        Else
            ' A shop's Tag is a Note, and its Text takes the trimmed label. No SubItems(2)
            ' bookkeeping is done for shops in this code.
            NoteEnCours = ShopListView.Items(e.Item).Tag
            NoteEnCours.Text = sLabel
            SetPanelsEnabled(True)
            _hasChanges = True
        End If
    End Sub

    Private Sub OnShopBeginEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditShopButton.Click
        If ShopListView.SelectedItems.Count = 1 Then
            ShopListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnUnitKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitListView.KeyDown
        ' F2 starts the same in-place edit as EditUnitButton, and only with a single selection.
        If e.KeyCode = Keys.F2 And UnitListView.SelectedItems.Count = 1 Then
            UnitListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnShopKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ShopListView.KeyDown
        ' Same F2 shortcut for the shop list, which ends in OnShopLabelEdited.
        If e.KeyCode = Keys.F2 And ShopListView.SelectedItems.Count = 1 Then
            ShopListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    ''' <summary>
    ''' Click also fires when the radio button is already checked. StartupAction stores the string
    ''' code of the chosen radio button. Apply is enabled, but _hasChanges is not set by these three
    ''' handlers.
    ''' </summary>
    Private Sub OnNoListChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoListRadio.Click
        If NoListRadio.Checked Then
            MainForm.StartupAction = "1"
        End If
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
    End Sub

    Private Sub OnNewListChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewListRadio.Click
        If NewListRadio.Checked Then
            MainForm.StartupAction = "2"
        End If
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
    End Sub

    Private Sub OnLastListChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastListRadio.Click
        If LastListRadio.Checked Then
            MainForm.StartupAction = "3"
        End If
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
    End Sub

    ''' <summary>
    ''' ServerSyncEnabled stores "1" or "0" as a string that follows the check box. As with the
    ''' radio buttons, only ApplyButton is touched here.
    ''' </summary>
    Private Sub OnCheckInternetToggled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInternetBox.Click
        If CheckInternetBox.Checked Then
            MainForm.ServerSyncEnabled = "1"
        Else
            MainForm.ServerSyncEnabled = "0"
        End If
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
    End Sub

    ''' <summary>
    ''' The reply is split into lines on LF and fields on ";". The first field is matched against
    ''' ShopCode and the second becomes the available version, so "X;3.1" with ShopCode X shows "3.1". If
    ''' several lines match, the last one wins. The second field is read only on a match.
    ''' </summary>
    Private Sub CheckOnlineStatus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInternetButton.Click

        ' The query string carries id, cle, appli (AppTitle and LanguageCode joined by " - "),
        ' inst and mode=Manu. ReportUsage receives it before FetchInfo is called.
        Dim chaineget As String = "?id=" & MainForm.LicenseId
        chaineget &= "&cle=" & MainForm.LicenseKey
        Dim premierfiltre() As String
        Dim secfiltre() As String
        Dim i As Integer
        chaineget &= "&appli=" & MainForm.AppTitle & " - " & RootForm.LanguageCode
        chaineget &= "&inst=" & MainForm.InstallId
        chaineget &= "&mode=Manu"

        OnlineService.ReportUsage(chaineget)

        ' When no line matches ShopCode, AvailableVersion and its label keep whatever values they
        ' had before this click.
        premierfiltre = Split(OnlineService.FetchInfo(), vbLf)
        For i = 0 To premierfiltre.Length - 1
            secfiltre = Split(premierfiltre(i), ";")
            If secfiltre(0) = RootForm.ShopCode Then
                MainForm.AvailableVersion = secfiltre(1)
                AvailableVersionValueLabel.Text = MainForm.AvailableVersion
            End If
        Next
        ' The note follows the shared InternetAvailable flag, not the reply above.
        If Not InternetAvailable Then
            InternetLabel.Text = GetLocalizedText("NoInternet")
        Else
            InternetLabel.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' SubItems(2) holds the name as of the last sync. When the visible text differs, every product
    ''' whose Category still carries the old name is moved to the new one. For example, "Fruit" renamed
    ''' to "Fresh" rewrites Category "Fruit" to "Fresh", then SubItems(2) becomes "Fresh" so the next
    ''' pass sees no change.
    ''' </summary>
    Private Sub SyncCategoryNames()
        Dim i As Integer

        For i = 0 To CategListView.Items.Count - 1
            If CategListView.Items(i).Text <> CategListView.Items(i).SubItems(2).Text Then
                ' Every product is scanned for each renamed row, so the cost grows with renamed
                ' rows times products.
                For Each CurrentProduct In Products
                    If CurrentProduct.Category = CategListView.Items(i).SubItems(2).Text Then
                        CurrentProduct.Category = CategListView.Items(i).Text
                    End If
                Next
            End If
            ' The reset runs for every row, changed or not, so after this call Text and
            ' SubItems(2) agree throughout the list.
            CategListView.Items(i).SubItems(2).Text = CategListView.Items(i).Text
        Next
    End Sub

    ''' <summary>
    ''' Same as SyncCategoryNames, but units are matched through Product.Unit.
    ''' </summary>
    Private Sub SyncUnitNames()
        Dim i As Integer

        For i = 0 To UnitListView.Items.Count - 1
            If UnitListView.Items(i).Text <> UnitListView.Items(i).SubItems(2).Text Then
                For Each CurrentProduct In Products
                    If CurrentProduct.Unit = UnitListView.Items(i).SubItems(2).Text Then
                        CurrentProduct.Unit = UnitListView.Items(i).Text
                    End If
                Next
            End If
            UnitListView.Items(i).SubItems(2).Text = UnitListView.Items(i).Text
        Next
    End Sub

    ''' <summary>
    ''' Products point to a category by its label in Category, so a category still named there under
    ''' its last-synced name (SubItems(2)) is refused. The check reads FocusedItem, while the guard
    ''' only counts the selection.
    ''' </summary>
    Private Sub DeleteCategory()
        Dim IntCat As Integer
        Dim sLabel As String
        If CategListView.SelectedItems.Count = 0 Then Exit Sub

        ' The label and index are captured before ClearListSelection, because ConfirmAndRemoveItem
        ' needs the index as it was before the list changed.
        sLabel = CategListView.FocusedItem.Text
        IntCat = CategListView.FocusedItem.Index

        For Each CurrentProduct In Products
            ' The match uses SubItems(2), so a category renamed but not yet synced is still found
            ' under the name products carry.
            If CurrentProduct.Category = CategListView.FocusedItem.SubItems(2).Text Then
                Dim mess As String
                mess = GetLocalizedText("CategUtilisee")
                mess &= vbCrLf & GetLocalizedText("SuppPasPossible")
                UtilityHelpers.ShowMessage(mess)
                Exit Sub
            End If
        Next

        ' The selection is cleared before the confirmation, so it stays cleared even when the user
        ' answers No.
        ListViewHelper.ClearListSelection(CategListView)
        If Not ConfirmAndRemoveItem(CategListView, sLabel, IntCat) Then Exit Sub
        ' The collection is rebuilt from what the list now holds.
        ReadCategoriesFromList()
        ' Emptying the order list and dropping the focused shop mirrors the other category
        ' changes. The null check covers a shop list with no focused item.
        CategOrderListView.Items.Clear()
        If Not ShopListView.FocusedItem Is Nothing Then
            ShopListView.FocusedItem.Selected = False
            ShopListView.FocusedItem.Focused = False
        End If
        ' Nothing is selected after the deletion, so the delete button is disabled until a new
        ' selection is made.
        UtilityHelpers.SetPanelEnabled(DeleteCategButton, False)
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True

    End Sub

    Private Sub ChangeCategoryColor()

        ' The guard counts selected items, but the color is read from and written to FocusedItem.
        If CategListView.SelectedItems.Count <> 1 Then Exit Sub

        Dim chosencolor As New ColorDialog
        ' The dialog opens on the item's current back color.
        chosencolor.Color = CategListView.FocusedItem.BackColor
        If chosencolor.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim CategEnCours As NamedColorStyle
            CategEnCours = CategListView.FocusedItem.Tag
            ' Only the R, G and B bytes are stored on the style, so any alpha in the chosen color
            ' is not kept.
            CategEnCours.Red = chosencolor.Color.R
            CategEnCours.Green = chosencolor.Color.G
            CategEnCours.Blue = chosencolor.Color.B
            CategListView.FocusedItem.BackColor = chosencolor.Color
            ListViewHelper.ClearListSelection(CategListView)
            CategOrderListView.Items.Clear()
            ListViewHelper.ClearListSelection(ShopListView)
            _hasChanges = True
            SetPanelsEnabled(True)
        End If
    End Sub

    Private Sub AddUnit()
        Dim mb As New MessageDialog
        Dim Unit As DefaultColorStyle
        Dim NewListViewItem As ListViewItem
        Dim ok As MessageResult
        Dim sLabel As String
        ' sLabel is handed to Show and afterwards used as the entered name. Only Cancel aborts;
        ' any other result continues.
        ok = mb.Show(GetLocalizedText("NomUnit:"), "", sLabel, True, "", MessageButtons.CancelOK, GetLocalizedText("Nouveau"))
        If ok = MessageResult.Cancel Then Exit Sub

        ' The duplicate check runs before UnitCounter is raised, so a rejected name does not use
        ' up a number.
        If ListViewHelper.ContainsItemText(UnitListView, sLabel) Then
            UtilityHelpers.ShowMessage(GetLocalizedText("AutreUnitDejaNom"))
            Exit Sub
        End If
        ' The counter is raised before use: with UnitCounter at 4, the new unit gets Number 5.
        UnitCounter = UnitCounter + 1
        Unit = New DefaultColorStyle
        Unit.Code = "U"
        Unit.Label = sLabel
        Unit.Number = UnitCounter
        ' Units is keyed by the label, the same text that becomes the list item text.
        Units.Add(Unit, Unit.Label)
        UnitListView.BeginUpdate()
        ' Column layout: text is the label, SubItems(1) the Number, SubItems(2) the
        ' last-synced label that SyncUnitNames compares against.
        NewListViewItem = New ListViewItem(Unit.Label)
        NewListViewItem.SubItems.Add(CStr(Unit.Number))
        NewListViewItem.SubItems.Add(Unit.Label)
        NewListViewItem.Tag = Unit
        UnitListView.Items.Add(NewListViewItem)
        UnitListView.EndUpdate()
        ' Unlike AddCategory, this method enables no panels itself; only _hasChanges is set.
        _hasChanges = True

    End Sub

    Private Sub AddCategory()
        Dim mb As New MessageDialog
        Dim CategNew As NamedColorStyle
        Dim NewListViewItem As ListViewItem
        Dim choosecol As ColorDialog
        Dim ok As MessageResult
        Dim sLabel As String
        ok = mb.Show(GetLocalizedText("NomCateg:"), "", sLabel, True, "", MessageButtons.CancelOK, GetLocalizedText("Nouveau"))
        If ok = MessageResult.Cancel Then Exit Sub

        If ListViewHelper.ContainsItemText(CategListView, sLabel) Then
            UtilityHelpers.ShowMessage(GetLocalizedText("AutreCategDejaNom"))
            Exit Sub
        End If
        choosecol = New ColorDialog
        choosecol.Color = Color.White
        ' The dialog result is not checked, so cancelling keeps White, which becomes the stored
        ' color and the row's back color.
        choosecol.ShowDialog()
        ' Numbering works as in AddUnit: with CategoryCounter at 7, the new category gets Number
        ' 8.
        CategoryCounter = CategoryCounter + 1
        CategNew = New NamedColorStyle
        CategNew.Code = "C"
        CategNew.Label = sLabel
        CategNew.Number = CategoryCounter
        CategNew.Red = choosecol.Color.R
        CategNew.Green = choosecol.Color.G
        CategNew.Blue = choosecol.Color.B
        Categories.Add(CategNew, CategNew.Label)
        CategListView.BeginUpdate()
        ' The column layout matches AddUnit. The text and SubItems(2) both start as the label, so
        ' SyncCategoryNames sees no rename for a new row.
        NewListViewItem = New ListViewItem(CategNew.Label)
        NewListViewItem.SubItems.Add(CStr(CategNew.Number))
        NewListViewItem.SubItems.Add(CategNew.Label)
        ' The row's back color is the same color whose R, G and B were stored on CategNew above.
        NewListViewItem.BackColor = choosecol.Color
        NewListViewItem.Tag = CategNew
        CategListView.Items.Add(NewListViewItem)
        CategListView.EndUpdate()
        CategOrderListView.Items.Clear()
        _hasChanges = True
        SetPanelsEnabled(True)

    End Sub

    Private Sub DeleteUnit()
        Dim iIntCat As Integer
        Dim sLabel As String
        If UnitListView.SelectedItems.Count = 0 Then Exit Sub

        sLabel = UnitListView.FocusedItem.Text
        ' This is the same order as DeleteCategory: capture the label and index, refuse if a
        ' product's Unit equals SubItems(2), clear the selection, then confirm.
        iIntCat = UnitListView.FocusedItem.Index

        For Each CurrentProduct In Products
            If CurrentProduct.Unit = UnitListView.FocusedItem.SubItems(2).Text Then
                Dim mess As String
                mess = GetLocalizedText("UnitUtilisee")
                mess &= vbCrLf & GetLocalizedText("SuppPasPossible")
                UtilityHelpers.ShowMessage(mess)
                Exit Sub
            End If
        Next

        ListViewHelper.ClearListSelection(UnitListView)
        If Not ConfirmAndRemoveItem(UnitListView, sLabel, iIntCat) Then Exit Sub
        ' Units is rebuilt from the remaining rows. Unlike a category deletion, the order list and
        ' the shop selection are left alone.
        ReadUnitsFromList()

        UtilityHelpers.SetPanelEnabled(DeleteUnitButton, False)
        UtilityHelpers.SetPanelEnabled(ApplyButton, True)
        _hasChanges = True

    End Sub

    ''' <summary>
    ''' The context menu items reuse the same methods as the buttons, so both routes keep identical
    ''' checks.
    ''' </summary>
    Private Sub OnDeleteCategoryClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteCategMenuItem.Click
        DeleteCategory()
    End Sub

    Private Sub OnCategoryEditClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditCategMenuItem.Click
        ' This mirrors OnCategoryBeginEdit for the menu route, and likewise needs exactly one
        ' selected item.
        If CategListView.SelectedItems.Count = 1 Then
            CategListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnChangeColorClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategColorMenuItem.Click
        ChangeCategoryColor()
    End Sub

    Private Sub OnAddCategoryClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewCategMenuItem.Click
        AddCategory()
    End Sub

    Private Sub OnDeleteUnitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteUnitMenuItem.Click
        DeleteUnit()
    End Sub

    Private Sub OnUnitEditClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditUnitMenuItem.Click
        ' This mirrors OnUnitBeginEdit and requires a single selection before starting the edit.
        If UnitListView.SelectedItems.Count = 1 Then
            UnitListView.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub OnAddUnitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewUnitMenuItem.Click
        AddUnit()
    End Sub
End Class
