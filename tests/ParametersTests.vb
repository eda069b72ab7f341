''' <summary>
''' Runs the options window, ShoppingForm, against a freshly reset application whose save and sync
''' folders point to a per-test temporary folder, and checks the Maison.bsh database and the
''' configuration it writes. Steps queues one handler per window in the order the windows open: the
''' first drives ShoppingForm, and the later ones reply to its prompts, pick colours or record
''' message texts in Messages. App.Menu opens the options page from the main form, and the asserts
''' after it read what the queued handlers captured and what was saved. A stub server started with
''' mono answers the version check in the last test.
''' </summary>
Public Class ParametersTests
    ''' <summary>
    ''' Each test class instance makes its own GUID-named folder, so saved lists and synchronisation
    ''' files from one test don't show up in another.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "param" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Messages As New List(Of String)

    Private Function Start() As MainForm
        ' The second argument supplies cfg entries; SauvPath and SyncPath both point at Folder so
        ' saving and synchronisation stay inside it.
        App.Reset("1", "<cfg Key=""SauvPath"" Value=""" & Folder & """ /><cfg Key=""SyncPath"" Value=""" & Folder & """ />")
        Return App.StartMain()
    End Function

    Private Shared Function Database() As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(App.Folder, "Maison.bsh"))
    End Function

    Private Shared Sub SelectRow(ByVal list As ListView, ByVal text As String)
        ' First throws when no row has the text, which fails the test at the step that named the
        ' missing row.
        Dim row As ListViewItem = list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text)
        row.Focused = True
        row.Selected = True
    End Sub

    ''' <summary>What the list control does when the user ends a label edit with a new text.</summary>
    Private Shared Sub EditLabel(ByVal list As ListView, ByVal text As String, ByVal newText As String)
        Dim row As ListViewItem = list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text)
        row.Text = newText
        ' The form's handler receives the row's index and the new label, as it would from a real
        ' edit.
        Raise(list, "OnAfterLabelEdit", New LabelEditEventArgs(row.Index, newText))
    End Sub

    <Fact>
    Public Sub CategoriesAreAddedRenamedRecolouredAndAUsedOneIsKept()
        Dim main = Start()
        Dim added As Color
        Dim order As String = Nothing
        ' The queued handlers follow the window order: the first new category asks a name (Bakery)
        ' then a colour; the second, named bakery, is refused before any colour dialog, so the
        ' next three message boxes are that refusal and the two refused deletions, and the last
        ' colour dialog belongs to recolouring Bakery.
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       Press(d.NewCategButton)
                                       added = d.CategListView.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Bakery").BackColor
                                       d.OptionsTabs.SelectedTab = d.ShopTab
                                       SelectRow(d.ShopListView, "Market")
                                       ' Bakery, just added, comes last in Market's order, after
                                       ' the three categories already there.
                                       order = String.Join(",", d.CategOrderListView.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                                       Press(d.NewCategButton)
                                       ' Dairy is renamed before the delete, so the refusal
                                       ' concerns the renamed category, still used by Milk.
                                       EditLabel(d.CategListView, "Dairy", "Milk products")
                                       SelectRow(d.CategListView, "Milk products")
                                       Press(d.DeleteCategButton)
                                       SelectRow(d.CategListView, "Household")
                                       Press(d.DeleteCategButton)
                                       SelectRow(d.CategListView, "Bakery")
                                       Press(d.CategColorButton)
                                       Press(d.OkButton)
                                   End Sub),
              Upon("MessageBoxForm", Reply("Bakery")), Upon("DialogForm", PickColor(Color.FromArgb(250, 200, 100))),
              Upon("MessageBoxForm", Reply("bakery")), Upon("MessageBoxForm", Note(Messages)),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)),
              Upon("DialogForm", PickColor(Color.FromArgb(10, 20, 30))))
        App.Menu(main, "bCateg")
        Dim used As String = "This category is used by an article and cannot be deleted." & vbCrLf & "It cannot be deleted."
        ' The lowercase bakery is refused as a duplicate, and both deletions are refused because
        ' Milk and Soap use those categories.
        Assert.Equal({"Another category already has this name.", used, used}, Messages)
        Dim lines = Database()
        Assert.Equal(Color.FromArgb(250, 200, 100).ToArgb(), added.ToArgb())
        Assert.Equal("Dairy,Fruit and vegetables,Household,Bakery", order)
        ' Bakery keeps number 4 and takes the second picked colour; the rename keeps Dairy's
        ' number 2 and colour and is carried into Milk's article line and into the main form's
        ' category list.
        Assert.Contains("C;Bakery;4;10;20;30", lines)
        Assert.Contains("C;Milk products;2;255;255;200", lines)
        Assert.Contains("A;Milk;l;0.95;Milk products;0", lines)
        Assert.Contains("C;Household;3;200;220;255", lines)
        Assert.Contains("Milk products", MainForm.ArticlesView.CategoryList.Items.Cast(Of String)())
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub UnitsAreAddedRenamedAndDeletedUnlessUsed()
        Dim main = Start()
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       Press(d.NewUnitButton)
                                       Press(d.NewUnitButton)
                                       SelectRow(d.UnitListView, "kg")
                                       Press(d.DeleteUnitButton)
                                       SelectRow(d.UnitListView, "box")
                                       Press(d.DeleteUnitButton)
                                       EditLabel(d.UnitListView, "piece", "pc")
                                       SelectRow(d.UnitListView, "pc")
                                       Press(d.DeleteUnitButton)
                                       Press(d.OkButton)
                                   End Sub),
              Upon("MessageBoxForm", Reply("box")), Upon("MessageBoxForm", Reply("KG")), Upon("MessageBoxForm", Note(Messages)),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bUni")
        Dim used As String = "This unit is used by an article and cannot be deleted." & vbCrLf & "It cannot be deleted."
        Assert.Equal({"Another unit already has this name.", used, "Do you want to delete ""box"" ?", used}, Messages)
        Dim lines = Database()
        ' box is gone and piece survives as pc, which Soap's article line now uses.
        Assert.Equal({"U;kg", "U;l", "U;pc"}, lines.Where(Function(l) l.StartsWith("U;")).OrderBy(Function(l) l))
        Assert.Contains("A;Soap;pc;1.5;Household;0", lines)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ShopsAreNumberedOrderedWithUpAndDownAndDeletedWithTheirPlacements()
        Dim main = Start()
        Dim order As String = Nothing
        Dim placements As Integer
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       Press(d.NewShopButton)
                                       SelectRow(d.ShopListView, "Market")
                                       order = String.Join(",", d.CategOrderListView.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                                       SelectRow(d.CategOrderListView, "Dairy")
                                       Press(d.MoveDownButton)
                                       Press(d.ApplyButton)
                                       SelectRow(d.ShopListView, "Market")
                                       Press(d.DeleteShopButton)
                                       ' Counts the columns of Placements whose row 0 is 1, the
                                       ' shop number the T rows carry; all three remain after the
                                       ' first delete of Market is answered with bt3, and the same
                                       ' question comes again for the second delete.
                                       placements = Enumerable.Range(0, UBound(d.Placements, 2) + 1).Count(Function(i) d.Placements(0, i) = 1)
                                       EditLabel(d.ShopListView, "Corner", "Corner shop")
                                       SelectRow(d.ShopListView, "Market")
                                       Press(d.DeleteShopButton)
                                       Press(d.OkButton)
                                   End Sub),
              Upon("MessageBoxForm", Reply("Corner")), Upon("MessageBoxForm", Note(Messages, "bt3")), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bMagas")
        ' Read before any move, this is Market's order as loaded.
        Assert.Equal("Dairy,Fruit and vegetables,Household", order)
        Assert.Equal(3, placements)
        Assert.Equal({"Do you want to delete ""Market"" ?", "Do you want to delete ""Market"" ?"}, Messages)
        Dim lines = Database()
        ' Corner, added second, is numbered 2 and renamed; deleting Market removes its placements
        ' and Corner has none, so no T row is left.
        Assert.Equal({"M;Corner shop;2"}, lines.Where(Function(l) l.StartsWith("M;")))
        Assert.Empty(lines.Where(Function(l) l.StartsWith("T;")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub MovingACategoryDownRewritesTheShopsPlacements()
        Dim main = Start()
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       SelectRow(d.ShopListView, "Market")
                                       SelectRow(d.CategOrderListView, "Dairy")
                                       Press(d.MoveDownButton)
                                       Press(d.MoveDownButton)
                                       SelectRow(d.CategOrderListView, "Household")
                                       Press(d.MoveUpButton)
                                       Press(d.OkButton)
                                   End Sub))
        App.Menu(main, "bMagas")
        ' Order goes Dairy, Fruit and vegetables, Household, then Fruit and vegetables, Dairy,
        ' Household, then Fruit and vegetables, Household, Dairy, then Household, Fruit and
        ' vegetables, Dairy; with Household as 3 and Dairy as 2 in the C rows, the rows place
        ' category 3 first, 1 second and 2 third.
        Assert.Equal({"T;1;3;1", "T;1;1;2", "T;1;2;3"}, Database().Where(Function(l) l.StartsWith("T;")))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub FoldersMustBeGivenAndAMissingOneIsCreatedOnRequestAndOptionsAreSaved()
        Dim main = Start()
        Dim created As String = IO.Path.Combine(Folder, "new")
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       ' A blank path counts as no folder, so the first OK is
                                       ' refused with the first message.
                                       d.SaveFolderTextBox.Text = " "
                                       Press(d.OkButton)
                                       d.SaveFolderTextBox.Text = created
                                       Press(d.LastListRadio)
                                       Press(d.CheckInternetBox)
                                       Press(d.OkButton)
                                   End Sub),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bFich")
        Assert.Equal({"Choose the folder where lists are saved", "Save folder doesn't exist." & vbCrLf & "Do you want to create it?"}, Messages)
        Assert.True(IO.Directory.Exists(created))
        App.CloseMain(main)
        ' Clearing the shared fields and reloading Shopping.cfg shows the values come from the
        ' file, not from what the form left in memory.
        MainForm.DefaultDirectory = "" : MainForm.StartupAction = "" : MainForm.ServerSyncEnabled = ""
        ConfigFile.Load(IO.Path.Combine(App.Folder, "Shopping.cfg"))
        ' The new folder, the value stored for LastListRadio and the one stored for the internet
        ' check box are read back.
        Assert.Equal({created, "3", "1"}, {MainForm.DefaultDirectory, MainForm.StartupAction, MainForm.ServerSyncEnabled})
    End Sub

    <Fact>
    Public Sub CancelWithChangesAsksAndCanBeCancelled()
        Dim main = Start()
        Dim stillOpen As Boolean
        Steps(Upon("ShoppingForm", Sub(f)
                                       Dim d = CType(f, ShoppingForm)
                                       EditLabel(d.CategListView, "Dairy", "Milk products")
                                       Press(d.CancelButton)
                                       ' The first Cancel, after an unsaved rename, asks through a
                                       ' message box whose default answer keeps the form open; the
                                       ' second Cancel, answered with bt3, closes it without
                                       ' saving.
                                       stillOpen = d.Visible
                                       Press(d.CancelButton)
                                   End Sub),
              Upon("MessageBoxForm", Note(Messages)), Upon("MessageBoxForm", Note(Messages, "bt3")))
        App.Menu(main, "bCateg")
        Assert.True(stillOpen)
        Assert.Equal(2, Messages.Count)
        Steps(Upon("ShoppingForm", Sub(f)
                                       Press(CType(f, ShoppingForm).NewShopButton)
                                       Press(CType(f, ShoppingForm).CancelButton)
                                   End Sub),
              Upon("MessageBoxForm", Reply("Corner")), Upon("MessageBoxForm", Note(Messages, "bt3")))
        App.Menu(main, "bMagas")
        ' Reply records nothing, so only the bt3 answer to the second cancel adds a message; Dairy
        ' is still in the database because neither session saved.
        Assert.Equal(3, Messages.Count)
        Assert.Contains("C;Dairy;2;255;255;200", Database())
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub VersionCheckReadsTheInfoServerAndReportsUsage()
        Dim info As String = IO.Path.Combine(Folder, "info.txt")
        Dim log As String = IO.Path.Combine(Folder, "usage.log")
        ' The stub serves this file; the version the application reports comes from the S line, as
        ' the 3.1 assert after start-up shows.
        IO.File.WriteAllText(info, "C;9.9" & vbLf & "S;3.1" & vbLf)
        Dim server = Diagnostics.Process.Start("mono", """" & IO.Path.Combine(App.Source, "..", "..", "stubs", "ListService", "bin", "Debug", "net48", "ListService.exe") & """ 8097 """ & info & """ """ & log & """")
        ' Gives the stub time to start listening before the application's first request.
        Threading.Thread.Sleep(1500)
        ' Default web requests go through the stub as a proxy, so the application's calls reach
        ' the local process whatever host they name.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:8097")
        Dim status, note As String
        Try
            App.Reset("1", "<cfg Key=""Internet"" Value=""1"" />")
            ShoppingForm.InternetAvailable = True
            Dim main = App.StartMain()
            Assert.Equal("3.1", MainForm.AvailableVersion)
            ' Rewriting the file before the manual check shows the label reflects a new request,
            ' not the start-up value.
            IO.File.WriteAllText(info, "S;3.2" & vbLf)
            Steps(Upon("ShoppingForm", Sub(f)
                                           Dim d = CType(f, ShoppingForm)
                                           Press(d.CheckInternetButton)
                                           status = d.AvailableVersionValueLabel.Text
                                           ' Once the stub is killed the second check gets no
                                           ' answer and the label reports no connection.
                                           server.Kill()
                                           server.WaitForExit()
                                           Press(d.CheckInternetButton)
                                           note = d.InternetLabel.Text
                                           Press(d.CancelButton)
                                       End Sub))
            App.Menu(main, "bOptions")
            App.CloseMain(main)
        Finally
            ' Runs even when an assert inside fails, so later tests don't inherit the proxy or the
            ' process.
            If Not server.HasExited Then server.Kill()
            Net.WebRequest.DefaultWebProxy = Nothing
        End Try
        Assert.Equal("3.2", status)
        Assert.Equal("No internet connection.", note)
        Dim reports = IO.File.ReadAllLines(log)
        ' Two usage reports: the automatic one at start-up and the manual one from the first
        ' button press; the check after the kill reaches no server and logs nothing.
        Assert.Equal(2, reports.Length)
        Assert.EndsWith("&mode=Auto", reports(0))
        Assert.Contains("appli=Shopping 2.0.4 - en", reports(1))
        Assert.EndsWith("&mode=Manu", reports(1))
    End Sub
End Class
