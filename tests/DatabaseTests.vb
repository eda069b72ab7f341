''' <summary>
''' Drives the database commands of the main window end to end against files in the application
''' folder. Each test restores the shipped settings and database with App.Reset, starts the main
''' window, queues handlers with Steps for the dialogs and message boxes it expects, in the order
''' they appear, and then clicks a menu entry. Each message box's text goes into Messages, so the
''' refusals can be checked in sequence. Results are read from the .bsh files, MainForm's shared
''' database state, the articles bar and Shopping.cfg.
''' </summary>
Public Class DatabaseTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this list starts empty in every test and holds
    ''' only that test's messages.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Returns the lines of the named database file in the application folder; it throws if the
    ''' file is missing, so a test that expects deletion checks File.Exists instead.
    ''' </summary>
    Private Shared Function Lines(ByVal name As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(App.Folder, name & ".bsh"))
    End Function

    ''' <summary>
    ''' Builds the handler that fills in the new-database dialog and presses OK. When copyFrom is
    ''' Nothing the copy option is left alone and allData has no effect; otherwise allData False
    ''' checks OnlyCurrentRadio.
    ''' </summary>
    Private Shared Function NameDialog(ByVal name As String, Optional ByVal copyFrom As String = Nothing, Optional ByVal allData As Boolean = True) As Tuple(Of String, Action(Of Form))
        Return Upon("DatabaseNameDialog", Sub(f)
                                              Dim d = CType(f, DatabaseNameDialog)
                                              d.DatabaseNameBox.Text = name
                                              If copyFrom IsNot Nothing Then
                                                  d.UseExistingCheck.Checked = True
                                                  d.DatabaseListBox.SelectedItem = copyFrom
                                                  d.OnlyCurrentRadio.Checked = Not allData
                                              End If
                                              Press(d.OkButton)
                                          End Sub)
    End Function

    ''' <summary>
    ''' File.Delete does nothing for a file that does not exist, so tests call this before creating
    ''' a name and leftovers from an earlier run cannot set off the "already exists" refusal.
    ''' </summary>
    Private Shared Sub Remove(ByVal ParamArray names() As String)
        For Each name As String In names
            IO.File.Delete(IO.Path.Combine(App.Folder, name & ".bsh"))
        Next
    End Sub

    <Fact>
    Public Sub NewEmptyDatabaseBecomesCurrent()
        App.Reset()
        Remove("Office")
        Dim main = App.StartMain()
        Steps(NameDialog("Office"))
        App.Menu(main, "bNewBdd")
        ' A new database without a source is an empty file, and it becomes current at once: the
        ' stored name is relative with a leading backslash, and it is also written to
        ' Shopping.cfg.
        Assert.Empty(Lines("Office"))
        Assert.Equal("\Office.bsh", MainForm.DatabaseFileName)
        Assert.Equal(0, MainForm.ArticlesView.lvArt1.Items.Count)
        Assert.Equal("Articles - Database : ""Office"" - 0 articles", main.BarManager.Bars("BarListe").Text)
        Assert.Contains("\Office.bsh", IO.File.ReadAllText(IO.Path.Combine(App.Folder, "Shopping.cfg")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub CopyTakesAllDataOrOnlyCategoriesUnitsAndShops()
        App.Reset()
        Remove("Full", "Frame")
        Dim main = App.StartMain()
        Steps(NameDialog("Full", "Maison", True))
        App.Menu(main, "bNewBdd")
        ' The second dialog copies with OnlyCurrentRadio checked. "Frame" then holds every shipped
        ' line except the article lines starting with "A;", so the bar shows no articles but keeps
        ' the 3 categories.
        Steps(NameDialog("Frame", "Maison", False))
        App.Menu(main, "bNewBdd")
        Dim shipped = Lines("Maison")
        Assert.Equal(shipped, Lines("Full"))
        Assert.Equal(shipped.Where(Function(l) Not l.StartsWith("A;")), Lines("Frame"))
        Assert.Equal(0, MainForm.ArticlesView.lvArt1.Items.Count)
        Assert.Equal(3, MainForm.ArticlesView.CategoryList.Items.Count)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub NewDatabaseRefusesBlankInvalidAndExistingNamesAndACopyWithoutSource()
        App.Reset()
        Remove("Office")
        ' Two identical "M;" lines make this file one the copy refuses with "The database file
        ' cannot be read.", which is the last message expected below.
        IO.File.WriteAllLines(IO.Path.Combine(App.Folder, "Bad.bsh"), {"M;Market;1", "M;Market;2"})
        Dim main = App.StartMain()
        Steps(Upon("DatabaseNameDialog", Sub(f)
                                             Dim d = CType(f, DatabaseNameDialog)
                                             ' In order: "" gives "You must give a name.", "a/b"
                                             ' and "a:b" give "This name is not valid.", and
                                             ' "Maison" clashes with the shipped file. Each
                                             ' refusal shows one message box, so six
                                             ' MessageBoxForm handlers are queued.
                                             For Each name As String In {"", "a/b", "a:b", "Maison"}
                                                 d.DatabaseNameBox.Text = name
                                                 Press(d.OkButton)
                                             Next
                                             d.DatabaseNameBox.Text = "Office"
                                             ' Checking the copy option with nothing selected
                                             ' gives "Choose the database to copy from.";
                                             ' selecting "Bad" then gives the read error, and
                                             ' Cancel closes the dialog with Maison still current
                                             ' and no Office.bsh written.
                                             d.UseExistingCheck.Checked = True
                                             Press(d.OkButton)
                                             d.DatabaseListBox.SelectedItem = "Bad"
                                             Press(d.OkButton)
                                             Press(d.CancelButton)
                                         End Sub),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bNewBdd")
        ' Deleted before the assertions so the file is gone even when one of them fails.
        Remove("Bad")
        Assert.Equal({"You must give a name.", "This name is not valid.", "This name is not valid.", "A file with this name already exists.", "Choose the database to copy from.", "The database file cannot be read."}, Messages)
        Assert.Equal("\Maison.bsh", MainForm.DatabaseFileName)
        Assert.False(IO.File.Exists(IO.Path.Combine(App.Folder, "Office.bsh")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub OpenDatabaseMakesTheChosenOneCurrentAndRefusesNoChoice()
        App.Reset()
        Remove("Office")
        IO.File.WriteAllLines(IO.Path.Combine(App.Folder, "Office.bsh"), {"C;Paper;1;255;255;255", "A;Pens;Paper;3;piece;0"})
        Dim main = App.StartMain()
        Steps(Upon("DatabaseSelectionForm", Sub(f)
                                                Dim d = CType(f, DatabaseSelectionForm)
                                                ' Pressing OK with nothing selected gives "No
                                                ' database selected.". The double-click then opens
                                                ' "Office", whose single article "Pens" becomes the
                                                ' first row of the bar.
                                                Press(d.OkPanel)
                                                d.DatabaseList.SelectedItem = "Office"
                                                Raise(d.DatabaseList, "OnDoubleClick", EventArgs.Empty)
                                            End Sub),
              Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bOpenBdd")
        Assert.Equal({"No database selected."}, Messages)
        Assert.Equal("\Office.bsh", MainForm.DatabaseFileName)
        Assert.Equal("Pens", MainForm.ArticlesView.lvArt1.Items(0).Text)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub DeleteRefusesTheCurrentDatabaseAndAsksBeforeDeletingAnother()
        App.Reset()
        IO.File.WriteAllText(IO.Path.Combine(App.Folder, "Old.bsh"), "")
        Dim main = App.StartMain()
        Dim choose = Function(name As String) Upon("DatabaseSelectionForm", Sub(f)
                                                                              Dim d = CType(f, DatabaseSelectionForm)
                                                                              d.DatabaseList.SelectedItem = name
                                                                              Press(d.OkPanel)
                                                                          End Sub)
        ' Choosing the current database is refused with a message and no question, which is why
        ' only one message handler is queued here.
        Steps(choose("Maison"), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bDeleteBdd")
        ' bt3 declines the question and leaves Old.bsh in place; the third round answers bt2,
        ' which deletes it.
        Steps(choose("Old"), Upon("MessageBoxForm", Note(Messages, "bt3")))
        App.Menu(main, "bDeleteBdd")
        Assert.True(IO.File.Exists(IO.Path.Combine(App.Folder, "Old.bsh")))
        Steps(choose("Old"), Upon("MessageBoxForm", Note(Messages, "bt2")))
        App.Menu(main, "bDeleteBdd")
        Assert.Equal({"The current database cannot be deleted.", "Do you want to delete this database?", "Do you want to delete this database?"}, Messages)
        Assert.False(IO.File.Exists(IO.Path.Combine(App.Folder, "Old.bsh")))
        Assert.True(IO.File.Exists(IO.Path.Combine(App.Folder, "Maison.bsh")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub RenamingTheCurrentDatabaseKeepsItCurrentAndRefusesBadNames()
        App.Reset()
        Remove("Home")
        Dim main = App.StartMain()
        Steps(Upon("DatabaseEditForm", Sub(f)
                                           Dim d = CType(f, DatabaseEditForm)
                                           d.DatabaseList.SelectedItem = "Maison"
                                           ' " " is treated as blank ("You must give a name."),
                                           ' "a*b" is invalid, and "Maison" already exists because
                                           ' it is the current file itself; then "Home" is
                                           ' accepted.
                                           For Each name As String In {" ", "a*b", "Maison"}
                                               d.NewNameBox.Text = name
                                               Press(d.OkPanel)
                                           Next
                                           d.NewNameBox.Text = "Home"
                                           Press(d.OkPanel)
                                       End Sub),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bEditBdd")
        Assert.Equal({"You must give a name.", "This name is not valid.", "A file with this name already exists."}, Messages)
        Assert.False(IO.File.Exists(IO.Path.Combine(App.Folder, "Maison.bsh")))
        ' After the rename the file keeps the 5 shipped articles, and the name in MainForm and in
        ' Shopping.cfg both follow it, so the renamed database stays current.
        Assert.Equal(5, Lines("Home").Count(Function(l) l.StartsWith("A;")))
        Assert.Equal("\Home.bsh", MainForm.DatabaseFileName)
        Assert.Equal(IO.Path.Combine(App.Folder, "Home.bsh"), MainForm.DatabasePath.Replace("\", "/"))
        Assert.Contains("\Home.bsh", IO.File.ReadAllText(IO.Path.Combine(App.Folder, "Shopping.cfg")))
        App.CloseMain(main)
        Remove("Home")
    End Sub

    <Fact>
    Public Sub ArticlesBarAddsAndDeletesArticlesInTheCurrentDatabase()
        App.Reset()
        Dim main = App.StartMain()
        Dim bar = MainForm.ArticlesView
        Steps(Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        ' "" has no name, "milk" matches the existing "Milk" although the case differs, and "x" is
        ' not a price. Only "Tea" with "3,5" is added, so only three message handlers are queued.
        For Each entry In {({"", "1"}), ({"milk", "1"}), ({"Tea", "x"}), ({"Tea", "3,5"})}
            bar.NameBox.Text = entry(0)
            bar.CategoryBox.SelectedItem = "Household"
            bar.UnitBox.SelectedItem = "kg"
            bar.PriceBox.Text = entry(1)
            bar.AddButton.PerformClick()
        Next
        Assert.Equal({"You must give a name.", "Another article already has this name.", "The price is not valid."}, Messages)
        ' The comma price is stored with a dot as 3.5, and the title then counts 6 articles (the
        ' shipped 5 plus Tea).
        Assert.Contains("A;Tea;kg;3.5;Household;0", Lines("Maison"))
        Assert.Equal("Articles - Database : ""Maison"" - 6 articles", main.BarManager.Bars("BarListe").Text)
        bar.lvArt1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Milk").Selected = True
        bar.DeleteButton.PerformClick()
        Assert.DoesNotContain(Lines("Maison"), Function(l) l.StartsWith("A;Milk;"))
        Assert.Equal(5, bar.lvArt1.Items.Count)
        App.CloseMain(main)
    End Sub
End Class
