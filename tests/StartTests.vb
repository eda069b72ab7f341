''' <summary>
''' Tests start-up, trial and licence handling, the toolbar, the settings round trip and the writing
''' of list rows. Most tests reset the application, then start the main window through App with
''' scripted answers to the message boxes that start-up raises. Static fields of MainForm carry
''' settings and licence state between calls and tests. Some of that state is therefore set or
''' restored by hand around each check.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ProgramShowsSplashFirstRunMessageThenMainWindowWithItsBarsAndANewList()
        App.Reset("2")
        ' Without a stored trial value the start counts as a first run.
        App.SetTrial(Nothing)
        Dim splashTitle As String = Nothing
        Dim bars, menus, listTitle, tab As String
        Dim messages As New List(Of String)
        ' The first message box is the first-run welcome. It is read while the splash screen is
        ' still open so that its title label can be captured. The second box asks for a list name
        ' and is answered with "Week", and the main window is inspected last.
        Steps(Upon("MessageBoxForm", Sub(f)
                                         splashTitle = Application.OpenForms.OfType(Of SplashScreen).Single().NameLabel.Text
                                         Note(messages)(f)
                                     End Sub),
              Upon("MessageBoxForm", Reply("Week")),
              Upon("MainForm", Sub(f)
                                   Dim main = CType(f, MainForm)
                                   bars = String.Join(",", main.BarManager.Bars.Select(Function(b) b.Name & ":" & b.DockSide.ToString()))
                                   ' Bars(2) is the menu bar whose top-level item texts are
                                   ' compared below.
                                   menus = String.Join(",", main.BarManager.Bars(2).Items.Select(Function(i) i.Text))
                                   listTitle = main.BarManager.Bars("BarListe").Text
                                   tab = main.TabStrip.SelectedTab.Text
                                   ' Closing the main window from inside the step ends the message
                                   ' loop of Program.Main, so the assertions after it can run.
                                   App.CloseMain(main)
                               End Sub))
        ' The static views get fresh instances before the program starts.
        MainForm.ArticlesView = New ArticlePanel
        MainForm.RecipesView = New RecipeControl
        Program.Main()
        Assert.Equal("Shopping 2.0.4", splashTitle)
        Assert.Contains("Welcome to Shopping 2.0.4", messages.Single())
        ' Expected dock order: the list bar on the left, two unnamed bars on top, and one more bar
        ' on the left.
        Assert.Equal("BarListe:Left,:Top,:Top,JCBar1:Left", bars)
        Assert.Equal("&File,Parameters,Display,&?", menus)
        Assert.Equal("Articles - Database : ""Maison"" - 5 articles", listTitle)
        Assert.Equal("Week", tab)
    End Sub

    <Fact>
    Public Sub CancelOnTheFirstListPromptLeavesNoWindow()
        App.Reset("2")
        ' Reply with False presses bt2 on the name prompt, so no list window is created.
        Dim main = App.StartMain(Upon("MessageBoxForm", Reply("Week", False)))
        Assert.Empty(main.MdiChildren)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub LaterStartShowsTheDaysLeftOfTheTrial()
        App.Reset()
        ' With an expiry 12 days ahead, both the start message and the window title report 12 days
        ' left.
        App.SetTrial(App.EncodedExpiry(12))
        Dim main = App.StartMain()
        Assert.Contains("12 days of trial left", App.Messages.Single())
        Assert.Contains("12 days of trial left", main.Text)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub FirstRunWritesTheExpiryThirtyDaysAhead()
        App.Reset()
        App.SetTrial(Nothing)
        Dim main = App.StartMain()
        Assert.Contains("You have 30 days of trial left", App.Messages.Single())
        ' A first run stores, under the current user's trial key, the encoding of today plus 30
        ' days.
        Assert.Equal(App.EncodedExpiry(30), Microsoft.Win32.Registry.CurrentUser.OpenSubKey(App.TrialKey).GetValue("Value"))
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ToolbarButtonReachesItsMenuAction()
        App.Reset()
        Dim main = App.StartMain()
        Steps(Upon("MessageBoxForm", Reply("Extra")))
        ' The toolbar button runs the same action as the menu entry: it prompts for a name,
        ' answered "Extra", and opens a child window with that title.
        CType(main.BarManager.Bars(1).Controls(0), ToolStrip).Items("bNewList").PerformClick()
        Assert.Equal("Extra", main.MdiChildren.Single().Text)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub WrongRegistrationKeyLeavesTheCopyUnlicensed()
        ' The second argument supplies config entries for the last name, the first name and the
        ' key.
        App.Reset("1", "<cfg Key=""Nom"" Value=""Lee"" /><cfg Key=""Prenom"" Value=""Ann"" /><cfg Key=""PW"" Value=""ABCDE12345ABCDE12345ABCDE"" />")
        Dim main = App.StartMain()
        ' LicenseId is the first name followed by the last name.
        Assert.Equal("AnnLee", MainForm.LicenseId)
        ' The 25-character key passes LicenseValid but fails CheckCodeValid, so IsLicensed stays
        ' False and the title still shows the trial.
        Assert.True(KeyValidator.LicenseValid())
        Assert.False(KeyValidator.CheckCodeValid())
        Assert.False(MainForm.IsLicensed)
        Assert.Contains("Trial version", main.Text)
        ' A 10-character key fails LicenseValid, whereas the 25-character one passed.
        MainForm.LicenseKey = "ABCDE12345"
        Assert.False(KeyValidator.LicenseValid())
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub SettingsSavedAreReadBack()
        Dim file As String = IO.Path.GetTempFileName()
        MainForm.AppDirectory = "/app"
        MainForm.ImportDirectory = "/sync" : MainForm.DefaultDirectory = "/lists" : MainForm.StartupAction = "3"
        MainForm.ServerSyncEnabled = "0" : MainForm.CurrentListPath = "/lists/a.lsh" : MainForm.DatabaseFileName = "\Other.bsh"
        MainForm.InstallId = "20260101" : MainForm.LicenseKeyPart2 = "Lee" : MainForm.LicenseKeyPart1 = "Ann" : MainForm.LicenseKey = "K"
        ConfigFile.Save(file)
        ' Clearing every field between Save and Load proves that the asserted values come from the
        ' file.
        MainForm.ImportDirectory = "" : MainForm.DefaultDirectory = "" : MainForm.StartupAction = "" : MainForm.ServerSyncEnabled = ""
        MainForm.CurrentListPath = "" : MainForm.DatabaseFileName = "" : MainForm.InstallId = "" : MainForm.LicenseKeyPart2 = ""
        MainForm.LicenseKeyPart1 = "" : MainForm.LicenseKey = ""
        ConfigFile.Load(file)
        Assert.Equal({"/sync", "/lists", "3", "0", "/lists/a.lsh", "\Other.bsh", "20260101", "Lee", "Ann", "K"},
                     {MainForm.ImportDirectory, MainForm.DefaultDirectory, MainForm.StartupAction, MainForm.ServerSyncEnabled, MainForm.CurrentListPath,
                      MainForm.DatabaseFileName, MainForm.InstallId, MainForm.LicenseKeyPart2, MainForm.LicenseKeyPart1, MainForm.LicenseKey})
        ' DatabasePath is AppDirectory and DatabaseFileName joined as plain text: "/app" followed
        ' by "\Other.bsh".
        Assert.Equal("/app\Other.bsh", MainForm.DatabasePath)
        Dim told As Boolean
        ' Saving into a folder that does not exist reports the failure through the framework's own
        ' message box, and this step confirms it so that Save returns.
        Steps(Upon("System.Windows.Forms.MessageBox+MessageBoxForm", Sub(f)
                                                                       told = True
                                                                       f.DialogResult = DialogResult.OK
                                                                   End Sub))
        ConfigFile.Save(IO.Path.Combine(file & "-missing", "Shopping.cfg"))
        Assert.True(told)
    End Sub

    <Fact>
    Public Sub ListRowsAreWrittenWithAPointWhateverTheCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            Dim window As New ListWindow
            ' Two identical articles merge into one row with quantity 2, as the ";2;" field of the
            ' saved line shows.
            window.AddArticle("Milk", "Dairy", "l", 0.95, Color.FromArgb(1, 2, 3))
            window.AddArticle("Milk", "Dairy", "l", 0.95, Color.FromArgb(1, 2, 3))
            window.FilePath = IO.Path.GetTempFileName()
            window.SaveToFile()
            ' Under the French culture the decimal separator is a comma, yet the file must hold
            ' 0.95 with a point.
            Assert.Equal("L;Milk;Dairy;2;l;0.95;1;2;3", IO.File.ReadAllText(window.FilePath).Trim())
            ' The displayed total is 2 × 0.95 = 1.9, formatted as currency in the current culture.
            Assert.Equal((1.9).ToString("C"), window.ItemsListView.Items(0).SubItems(5).Text)
        Finally
            ' The thread culture is restored even when an assertion fails, so later tests run
            ' under their usual culture.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
