''' <summary>
''' Checks list windows inside the main window: creating, filling, renaming, saving, closing and
''' reopening lists, plus the window-layout buttons. NewList answers the name prompt and returns the
''' list that has become active; PickArticle double-clicks an article in the bar, which adds it to
''' the active list. SaveAs queues the file-dialog handler before any other handlers it is given and
''' then clicks Save. Rows turns a list into text, so a list can be compared with a reopened copy.
''' </summary>
Public Class ListTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test saves its .lsh files into its own
    ''' new temporary folder.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "lists" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Messages As New List(Of String)

    Private Function NewList(ByVal main As MainForm, ByVal name As String) As ListWindow
        Steps(Upon("MessageBoxForm", Reply(name)))
        App.Menu(main, "bNewList")
        Return MainForm.ActiveListWindow
    End Function

    Private Sub SaveAs(ByVal main As MainForm, ByVal path As String, ByVal ParamArray more() As Tuple(Of String, Action(Of Form)))
        Steps({Upon("DialogForm", PickFile(path))}.Concat(more).ToArray())
        App.Menu(main, "bSave")
    End Sub

    <Fact>
    Public Sub FilledListIsSavedClosedAndReopenedWithItsRowsAndAnOpenFileIsRefused()
        App.Reset()
        Dim main = App.StartMain()
        Dim list = NewList(main, "Week")
        ' Apples picked twice merge into one row with quantity 2, giving two rows in all. Price
        ' and total use the current culture's currency format, so the expected text is built with
        ' ToString("C").
        App.PickArticle("Apples") : App.PickArticle("Milk") : App.PickArticle("Apples")
        Dim before As String = App.Rows(list)
        Assert.StartsWith("Apples;Fruit and vegetables;2;kg;" & (2.5).ToString("C") & ";" & (5).ToString("C") & ";" & Color.FromArgb(200, 255, 200).ToArgb(), before)
        Assert.Equal(2, list.ItemsListView.Items.Count)
        Dim path As String = IO.Path.Combine(Folder, "week.lsh")
        SaveAs(main, path)
        Assert.False(list.IsModified)
        App.Menu(main, "bClose")
        Assert.Empty(main.MdiChildren)

        Steps(Upon("DialogForm", PickFile(path)))
        App.Menu(main, "bOpenCourses")
        Dim reopened = CType(main.MdiChildren.Single(), ListWindow)
        Assert.Equal(before, App.Rows(reopened))
        Assert.Equal("week.lsh", reopened.Text)
        Assert.Equal(path, MainForm.CurrentListPath)

        ' Opening the same path again while it is open shows the message and adds no second
        ' window.
        Steps(Upon("DialogForm", PickFile(path)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bOpenCourses")
        Assert.Equal({"This file is already open."}, Messages)
        Assert.Single(main.MdiChildren)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub DeleteRemovesSelectedRowsAndArticlesNeedAnActiveList()
        App.Reset()
        Dim main = App.StartMain()
        ' With no list open, picking an article creates nothing: ActiveListWindow stays Nothing.
        App.PickArticle("Apples")
        Assert.Null(MainForm.ActiveListWindow)
        Dim list = NewList(main, "Week")
        App.PickArticle("Apples") : App.PickArticle("Milk")
        ' Cleared first so that the later check proves the Delete key itself marked the list
        ' modified.
        list.IsModified = False
        list.ItemsListView.Items(0).Selected = True
        Raise(list.ItemsListView, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal("Milk", list.ItemsListView.Items.Cast(Of ListViewItem)().Single().Text)
        Assert.True(list.IsModified)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub NewListIsRenamedOnTabAndTitleButASavedOneIsRefused()
        App.Reset()
        Dim main = App.StartMain()
        Dim list = NewList(main, "Week")
        ' The reply is trimmed to "Party", which shows both as the window text and on the selected
        ' tab. The blank reply given below through a tab double-click leaves the name unchanged.
        Steps(Upon("MessageBoxForm", Reply("  Party  ")))
        main.ModifyMenuItem.PerformClick()
        Assert.Equal({"Party", "Party"}, {list.Text, main.TabStrip.SelectedTab.Text})
        Steps(Upon("MessageBoxForm", Reply("   ")))
        Raise(main.TabStrip, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("Party", list.Text)

        SaveAs(main, IO.Path.Combine(Folder, "party.lsh"))
        Steps(Upon("MessageBoxForm", Note(Messages)))
        main.ModifyMenuItem.PerformClick()
        Assert.Equal({"This list is saved and already has a name."}, Messages)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ClosingAModifiedListAsksAndCancelOrADeclinedSaveKeepsItOpen()
        App.Reset()
        Dim main = App.StartMain()
        NewList(main, "Week")
        App.PickArticle("Soap")
        ' bt3 cancels the close. bt1 chooses to save, but the file dialog is cancelled with
        ' PickFile(Nothing), so the list stays open. bt2 closes without saving.
        Steps(Upon("MessageBoxForm", Sub(f) Click(f, "bt3")))
        App.Menu(main, "bClose")
        Assert.Single(main.MdiChildren)
        Steps(Upon("MessageBoxForm", Sub(f) Click(f, "bt1")), Upon("DialogForm", PickFile(Nothing)))
        App.Menu(main, "bClose")
        Assert.Single(main.MdiChildren)
        Steps(Upon("MessageBoxForm", Sub(f) Click(f, "bt2")))
        App.Menu(main, "bClose")
        Assert.Empty(main.MdiChildren)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub SavingOntoAListOpenInAnotherWindowIsRefused()
        App.Reset()
        Dim main = App.StartMain()
        Dim path As String = IO.Path.Combine(Folder, "a.lsh")
        Dim first = NewList(main, "A")
        App.PickArticle("Milk")
        SaveAs(main, path)
        Dim second = NewList(main, "B")
        App.PickArticle("Soap")
        ' The second list is saved onto the first list's file: Confirm answers the first prompt,
        ' and the refusal message is recorded. The second list keeps no path, and the file still
        ' holds Milk once its byte order mark is trimmed.
        SaveAs(main, path, Confirm(), Upon("MessageBoxForm", Note(Messages)))
        Assert.Equal("", second.FilePath)
        Assert.StartsWith("L;Milk;", IO.File.ReadAllText(path).Trim(ChrW(&HFEFF)))
        ' A plain save of the first list, after the dialog last saved the second, saves it.
        SaveAs(main, IO.Path.Combine(Folder, "b.lsh"))
        first.Activate()
        App.PickArticle("Butter")
        App.Menu(main, "bSave")
        Assert.Equal({"This list is open in another window."}, Messages)
        Assert.Contains("L;Butter;", IO.File.ReadAllText(path))
        ' A cancelled Save As keeps the list's file.
        Steps(Upon("DialogForm", PickFile(Nothing)))
        App.Menu(main, "bSaveAs")
        Assert.Equal(path, first.FilePath)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub StartingWithTheLastListReopensIt()
        Dim saved As New ListWindow
        saved.AddArticle("Butter", "Dairy", "piece", 2.2, Color.FromArgb(255, 255, 200))
        saved.FilePath = IO.Path.Combine(Folder, "last.lsh")
        saved.SaveToFile()
        ' Start action "3" together with a DerListe entry pointing at the saved file makes the
        ' main window reopen that list at start, titled with the file name.
        App.Reset("3", "<cfg Key=""DerListe"" Value=""" & saved.FilePath & """ />")
        Dim main = App.StartMain()
        Dim reopened = CType(main.MdiChildren.Single(), ListWindow)
        Assert.Equal(App.Rows(saved), App.Rows(reopened))
        Assert.Equal("last.lsh", reopened.Text)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub DisplayButtonCyclesTheLayoutsAndDefaultPutsTheBarsBack()
        App.Reset()
        Dim main = App.StartMain()
        NewList(main, "A") : NewList(main, "B")
        Dim seen As New List(Of MdiLayout)
        For i As Integer = 1 To 3
            App.Menu(main, "bFenetres")
            seen.Add(main.CurrentLayout)
        Next
        ' Three clicks step through the layouts in this order.
        Assert.Equal("TileVertical,Cascade,TileHorizontal", String.Join(",", seen))
        ' The bar is moved to the right side so that the default layout command has to put it back
        ' on the left dock site.
        main.BarManager.Bars("BarListe").DockSide = DevComponents.DotNetBar.eDockSide.Right
        App.Menu(main, "bWinit")
        Assert.Same(main.LeftDockSite, main.BarManager.Bars("BarListe").Parent)
        App.CloseMain(main)
    End Sub
End Class
