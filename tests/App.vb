Imports Microsoft.Win32

''' <summary>Prepares the application folder the tests run the program from, and starts and closes its main window.</summary>
Public Module App
    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(MainForm).Assembly.Location)
    Public ReadOnly Source As String = IO.Path.GetFullPath(IO.Path.Combine(Folder, "..", "..", "..", "..", "002_Shopping", "src"))
    Public Const TrialKey As String = "S-3-8-30"
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>The shipped settings and database, with the start action given, the internet check off and optional other settings.</summary>
    Public Sub Reset(Optional ByVal startup As String = "1", Optional ByVal extra As String = "")
        IO.File.Copy(IO.Path.Combine(Source, "Maison.bsh"), IO.Path.Combine(Folder, "Maison.bsh"), True)
        IO.File.Copy(IO.Path.Combine(Source, "Test.txt"), IO.Path.Combine(Folder, "Test.txt"), True)
        Dim settings As String = IO.File.ReadAllText(IO.Path.Combine(Source, "Shopping.cfg"))
        settings = settings.Replace("""Commencer"" Value=""2""", """Commencer"" Value=""" & startup & """").Replace("""Internet"" Value=""1""", """Internet"" Value=""0""")
        IO.File.WriteAllText(IO.Path.Combine(Folder, "Shopping.cfg"), settings.Replace("</Configuration>", extra & "</Configuration>"))
        IO.File.Delete(IO.Path.Combine(Folder, "Shop.cfg"))
        MainForm.ActiveListWindow = Nothing
        WindowDriver.StopAll()
    End Sub

    Public Sub SetTrial(ByVal encodedExpiry As String)
        If encodedExpiry Is Nothing Then
            Registry.CurrentUser.DeleteSubKey(TrialKey, False)
        Else
            Registry.CurrentUser.CreateSubKey(TrialKey).SetValue("Value", encodedExpiry)
        End If
    End Sub

    ''' <summary>The registry value of an expiry date days from today, in the program's own encoding.</summary>
    Public Function EncodedExpiry(ByVal days As Integer) As String
        Dim probe As New MainForm
        probe.TrialDays = days
        Return CStr(CallPrivate(probe, "EncodeExpiryDate"))
    End Function

    ''' <summary>Builds and shows the main window as Program does; the trial message goes to Messages, then the steps run.</summary>
    Public Function StartMain(ByVal ParamArray script() As Tuple(Of String, Action(Of Form))) As MainForm
        Messages.Clear()
        Steps({Upon("MessageBoxForm", Note(Messages))}.Concat(script).ToArray())
        Dim main As New MainForm
        MainForm.ArticlesView = New ArticlePanel
        MainForm.RecipesView = New RecipeControl
        main.InitializeApplication()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Clicks the menu or toolbar entry of that name, as a user does.</summary>
    Public Sub Menu(ByVal main As MainForm, ByVal name As String)
        Dim entries = main.BarManager.Bars.SelectMany(Function(b) b.Controls.OfType(Of ToolStrip)()).SelectMany(Function(s) Flatten(s.Items))
        entries.First(Function(i) i.Name = name).PerformClick()
    End Sub

    Private Function Flatten(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Flatten(CType(i, ToolStripDropDownItem).DropDownItems), {})))
    End Function

    ''' <summary>Double-clicks an article of the articles bar.</summary>
    Public Sub PickArticle(ByVal name As String)
        Dim articles As ListView = MainForm.ArticlesView.lvArt1
        articles.SelectedItems.Clear()
        articles.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name).Selected = True
        Raise(articles, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>The rows of a list window as text: every column and the colour.</summary>
    Public Function Rows(ByVal window As ListWindow) As String
        Return String.Join("|", window.ItemsListView.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join(";", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)) & ";" & r.BackColor.ToArgb()))
    End Function

    ''' <summary>Closes the main window without questions.</summary>
    Public Sub CloseMain(ByVal main As Form)
        For Each child As ListWindow In main.MdiChildren
            child.IsModified = False
        Next
        main.Close()
        MainForm.ActiveListWindow = Nothing
    End Sub
End Module
