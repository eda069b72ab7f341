''' <summary>
''' Builds a known shopping list through the main window and checks printing, export to Shopping.cou
''' in the sync folder, and import back into a new database and list. StartWithList is the shared
''' starting point; Print and Pages open the print dialog and read its rows or render its pages,
''' Export and ExportTo drive the export dialog and wait for it, and the import tests use the file
''' an export leaves behind. Refusals are checked through the message texts collected in Messages,
''' and the unreadable-database cases show that only the dialog closes.
''' </summary>
Public Class PrintExportTests
    Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "sync" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Messages As New List(Of String)

    ''' <summary>The shipped database with the shop's order Household, Dairy, Fruit and vegetables, and a list of four articles.</summary>
    Private Function StartWithList() As MainForm
        App.Reset("1", "<cfg Key=""SauvPath"" Value=""" & Folder & """ /><cfg Key=""SyncPath"" Value=""" & Folder & """ />")
        Dim database As String = IO.Path.Combine(App.Folder, "Maison.bsh")
        ' The shop's T rows are replaced by three fixed ones, so the store order is known whatever
        ' the loaded file held.
        IO.File.WriteAllLines(database, {"T;1;3;1", "T;1;2;2", "T;1;1;3"}.Concat(IO.File.ReadAllLines(database).Where(Function(l) Not l.StartsWith("T;"))))
        Dim main = App.StartMain()
        Steps(Upon("MessageBoxForm", Reply("Week")))
        App.Menu(main, "bNewList")
        ' Apples is picked twice, which gives the list four articles with Apples at quantity 2, as
        ' the exported L row shows.
        For Each name As String In {"Apples", "Soap", "Milk", "Apples", "Bananas"}
            App.PickArticle(name)
        Next
        Return main
    End Function

    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        ' The export's message and the closing of its dialog can arrive after App.Menu returns, so
        ' window messages are pumped until the condition holds; past 30 seconds the loop just
        ' stops and the later asserts fail.
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until done() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Prints through the dialog and returns the printed rows (category/article) and the total.</summary>
    Private Function Print(ByVal main As MainForm, ByVal shop As String) As String
        Dim printed As String = Nothing
        ' Without a printer Mono's preview stops on its own message box: fail instead.
        Assert.NotEmpty(Printing.PrinterSettings.InstalledPrinters)
        Steps(Upon("PrintForm", Sub(f)
                                    Dim d = CType(f, PrintForm)
                                    ' Nothing selects alphabetical order; a shop name selects that
                                    ' shop's order.
                                    If shop Is Nothing Then d.AlphaRadio.Checked = True Else d.StoreRadio.Checked = True : d.StoreList.SelectedItem = shop
                                    Press(d.OkPanel)
                                End Sub),
              Upon("PrintPreviewDialog", Sub(f)
                                             Dim d = Application.OpenForms.OfType(Of PrintForm).Single()
                                             ' Reads the still-open PrintForm's rows and total
                                             ' from the preview handler, then closes the preview
                                             ' so the print dialog can finish.
                                             printed = String.Join(",", Enumerable.Range(0, UBound(d._articleRows, 2)).Select(Function(i) d._articleRows(0, i))) & "=" & d._totalAmount
                                             f.Close()
                                         End Sub))
        App.Menu(main, "bPrint")
        Return printed
    End Function

    <Fact>
    Public Sub PrintShowsTheListAlphabeticallyOrInTheShopsOrder()
        Dim main = StartWithList()
        ' The total is 2 × 2.5 for Apples plus 1.8 for Bananas, 0.95 for Milk and 1.5 for Soap,
        ' which is 9.25.
        Assert.Equal("Dairy,Fruit and vegetables,Fruit and vegetables,Household=" & CSng(9.25), Print(main, Nothing))
        ' Market's order follows the T rows written by StartWithList: Household, then Dairy, then
        ' the two fruit rows.
        Assert.Equal("Household,Dairy,Fruit and vegetables,Fruit and vegetables=" & CSng(9.25), Print(main, "Market"))
        ' A category with no place in the shop comes after the placed ones.
        Dim database As String = IO.Path.Combine(App.Folder, "Maison.bsh")
        IO.File.WriteAllLines(database, IO.File.ReadAllLines(database).Where(Function(l) l <> "T;1;2;2"))
        Assert.Equal("Household,Fruit and vegetables,Fruit and vegetables,Dairy=" & CSng(9.25), Print(main, "Market"))
        App.CloseMain(main)
    End Sub

    ''' <summary>Prints the list from the print dialog into page images.</summary>
    Private Shared Function Pages(ByVal main As MainForm) As Bitmap()
        Dim printed As Bitmap() = Nothing
        Steps(Upon("PrintForm", Sub(f)
                                    Dim d = CType(f, PrintForm)
                                    ' A preview controller renders the pages into images without
                                    ' sending them to a printer; Cancel then closes the dialog.
                                    Dim controller As New Printing.PreviewPrintController
                                    d.Document.PrintController = controller
                                    d.Document.Print()
                                    printed = controller.GetPreviewPageInfo().Select(Function(p) CType(p.Image, Bitmap)).ToArray()
                                    Press(d.CancelPanel)
                                End Sub))
        App.Menu(main, "bPrint")
        Return printed
    End Function

    Private Shared Function Pixels(ByVal page As Bitmap, ByVal area As Rectangle) As Integer()
        ' Reads the area row by row as ARGB values; a single distinct value means the area is one
        ' colour.
        Return Enumerable.Range(area.Top, area.Height).SelectMany(Function(y) Enumerable.Range(area.Left, area.Width).Select(Function(x) page.GetPixel(x, y).ToArgb())).ToArray()
    End Function

    <Fact>
    Public Sub ACategoryTitleThatDoesNotFitStartsTheNextPage()
        App.Reset()
        ' Twenty-six categories with one article each give enough titles to fill page one's
        ' columns.
        IO.File.WriteAllLines(IO.Path.Combine(App.Folder, "Maison.bsh"), Enumerable.Range(1, 26).SelectMany(Function(i) {"C;Cat" & i.ToString("00") & ";" & i & ";200;255;200", "A;Item" & i.ToString("00") & ";piece;1;Cat" & i.ToString("00") & ";0"}))
        Dim main = App.StartMain()
        Steps(Upon("MessageBoxForm", Reply("Week")))
        App.Menu(main, "bNewList")
        For i As Integer = 1 To 26
            App.PickArticle("Item" & i.ToString("00"))
        Next
        ' Cat26's title no longer fits at the foot of page one's second column: it starts page two and leaves page one's header (its logo) alone.
        Assert.All(Pages(main), Sub(page) Assert.Single(Pixels(page, New Rectangle(62, 32, 186, 20)).Distinct()))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub PrintRefusesWithoutAListOrWithoutAShop()
        App.Reset()
        Dim main = App.StartMain()
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bPrint")
        App.CloseMain(main)
        ' With a list, choosing the shop order without selecting a shop is refused; Cancel then
        ' closes the dialog.
        main = StartWithList()
        Steps(Upon("PrintForm", Sub(f)
                                    Dim d = CType(f, PrintForm)
                                    d.StoreRadio.Checked = True
                                    d.StoreList.ClearSelected()
                                    Press(d.OkPanel)
                                    Press(d.CancelPanel)
                                End Sub),
              Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bPrint")
        ' An unreadable database ends only the print dialog.
        IO.File.AppendAllText(IO.Path.Combine(App.Folder, "Maison.bsh"), "M;Corner;x" & vbCrLf)
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bPrint")
        Assert.Equal({"There is no list to print.", "Select a shop.", "The database file cannot be read."}, Messages)
        Assert.Empty(Application.OpenForms.OfType(Of PrintForm))
        App.CloseMain(main)
    End Sub

    ''' <summary>Exports in the shop's order and returns the lines of Shopping.cou.</summary>
    Private Function Export(ByVal main As MainForm, ByVal shop As String) As String()
        ExportTo(main, shop)
        ' The file is read from Folder because the cfg in StartWithList makes it the sync path.
        Return IO.File.ReadAllLines(IO.Path.Combine(Folder, "Shopping.cou"))
    End Function

    Private Sub ExportTo(ByVal main As MainForm, ByVal shop As String)
        Steps(Upon("ExportForm", Sub(f)
                                     Dim d = CType(f, ExportForm)
                                     d.StoreList.SelectedItem = shop
                                     Press(d.OkButton)
                                 End Sub),
              Upon("MessageBoxForm", Note(Messages)))
        ' The count taken before the menu call lets the wait detect this export's own message
        ' rather than an earlier one.
        Dim count As Integer = Messages.Count
        App.Menu(main, "bExport")
        PumpUntil(Function() Messages.Count > count AndAlso Not Application.OpenForms.OfType(Of ExportForm).Any())
    End Sub

    <Fact>
    Public Sub ExportWritesUnitsArticlesCategoriesInTheShopsOrderAndTheList()
        Dim main = StartWithList()
        Dim lines = Export(main, "Market")
        ' Units come first, then the categories renumbered 1 to 3 in Market's order with their
        ' colours, then the list rows, sorted here because their written order isn't asserted.
        Assert.Equal({"U;piece", "U;kg", "U;l"}, lines.Take(3))
        Assert.Contains("A;Milk;l;0.95;Dairy;0", lines)
        Assert.Equal({"C;Household;1;200;220;255", "C;Dairy;2;255;255;200", "C;Fruit and vegetables;3;200;255;200"}, lines.Where(Function(l) l.StartsWith("C;")))
        Assert.Equal({"L;Apples;kg;2.5;Fruit and vegetables;2", "L;Bananas;kg;1.8;Fruit and vegetables;1", "L;Milk;l;0.95;Dairy;1", "L;Soap;piece;1.5;Household;1"}, lines.Where(Function(l) l.StartsWith("L;")).OrderBy(Function(l) l))
        Assert.Equal("The export is done.", Messages.Single())
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ExportRefusesWithoutAShopOrWithoutTheFolder()
        Dim main = StartWithList()
        Steps(Upon("ExportForm", Sub(f)
                                     Dim d = CType(f, ExportForm)
                                     d.StoreList.ClearSelected()
                                     Press(d.OkButton)
                                     Press(d.CancelButton)
                                 End Sub),
              Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bExport")
        PumpUntil(Function() Not Application.OpenForms.OfType(Of ExportForm).Any())
        ' Pointing ImportDirectory at a folder that does not exist makes the export refuse with
        ' the folder message.
        MainForm.ImportDirectory = IO.Path.Combine(Folder, "missing")
        ExportTo(main, "Market")
        ' An unreadable database ends only the export dialog.
        IO.File.AppendAllText(IO.Path.Combine(App.Folder, "Maison.bsh"), "M;Corner;x" & vbCrLf)
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bExport")
        ' The wait expects exactly three messages, one from each refusal.
        PumpUntil(Function() Messages.Count = 3 AndAlso Not Application.OpenForms.OfType(Of ExportForm).Any())
        Assert.Equal({"Select a shop.", "The folder cannot be found.", "The database file cannot be read."}, Messages)
        Assert.Empty(Application.OpenForms.OfType(Of ExportForm))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ImportMakesTheExportANewDatabaseAndANewListWithTheSameRows()
        Dim main = StartWithList()
        Dim rows As String = App.Rows(MainForm.ActiveListWindow)
        Export(main, "Market")
        ' Removing any earlier Pocket.bsh keeps the import from being refused for an existing
        ' name.
        IO.File.Delete(IO.Path.Combine(App.Folder, "Pocket.bsh"))
        Steps(Upon("ImportForm", Sub(f)
                                     Dim d = CType(f, ImportForm)
                                     d.BaseNameTextBox.Text = "Pocket"
                                     d.ListNameTextBox.Text = "From pocket"
                                     Press(d.OkButton)
                                 End Sub))
        App.Menu(main, "bImport")
        ' The import switches the application to the new database.
        Assert.Equal("\Pocket.bsh", MainForm.DatabaseFileName)
        Dim database = IO.File.ReadAllLines(IO.Path.Combine(App.Folder, "Pocket.bsh"))
        Assert.Contains("C;Household;1;200;220;255", database)
        Assert.Contains("A;Soap;piece;1.5;Household;0", database)
        Dim imported = MainForm.ActiveListWindow
        Assert.Equal("From pocket", imported.Text)
        ' Rows are compared sorted, since the imported list may hold them in another order.
        Assert.Equal(rows.Split("|"c).OrderBy(Function(r) r), App.Rows(imported).Split("|"c).OrderBy(Function(r) r))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "From pocket.lsh")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ImportRefusesWithoutTheFileOrWithMissingOrUsedNames()
        Dim main = StartWithList()
        ' An empty ImportDirectory gives the folder message; Folder, before any export, has no
        ' Shopping.cou.
        MainForm.ImportDirectory = ""
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bImport")
        MainForm.ImportDirectory = Folder
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bImport")
        Assert.Equal({"The folder cannot be found.", "There is no Shopping.cou file to import in the synchronisation folder."}, Messages)
        ' Both refusals leave the main window open.
        Assert.Contains(main, Application.OpenForms.OfType(Of MainForm))
        Export(main, "Market")
        Messages.Clear()
        Steps(Upon("ImportForm", Sub(f)
                                     Dim d = CType(f, ImportForm)
                                     ' Each pair is refused in turn: a missing base name, Maison
                                     ' which already exists, and a blank list name.
                                     For Each names In {({"", "List"}), ({"Maison", "List"}), ({"Pocket", " "})}
                                         d.BaseNameTextBox.Text = names(0)
                                         d.ListNameTextBox.Text = names(1)
                                         Press(d.OkButton)
                                     Next
                                     Press(d.CancelButton)
                                 End Sub),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bImport")
        Assert.Equal({"Give a name for the new database.", "A file with this name already exists.", "Give a name for the new list."}, Messages)
        ' After the refusals the application still uses Maison.bsh.
        Assert.Equal("\Maison.bsh", MainForm.DatabaseFileName)
        App.CloseMain(main)
    End Sub
End Class
