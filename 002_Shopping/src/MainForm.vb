' Main MDI window of the shopping-list program: it holds one child window per list, plus dockable
' panels for the article database and for recipes. The constructor chooses edition-specific names
' and file extensions from ShopCode. InitializeApplication must run after the constructor, because
' it loads settings, checks the licence or trial, optionally reports usage, and builds every bar,
' all of which read those names. menuClick sends each bar item, by name, to list, database, import
' and settings actions. The shared fields are state that other forms read and write, and that the
' settings file saves.
Option Strict Off
Option Explicit On
Public Class MainForm

    Public Shared AppTitle As String 'Nom de l'application
    Public Shared ReleaseDate As String 'Date de publication
    Public Shared SupportEmail As String 'Mail
    Public Shared WebsiteUrl As String 'Site web
    Public Shared ResourceBaseName As String
    ' Répertoire dans lequel est installé Shopping
    Public Shared AppDirectory As String
    ''' <summary>
    ''' The bImport action and ApplyPendingImport both look for "Shopping.cou" in this directory. If
    ''' the directory can't be read, bImport shows the RepertoireNonTrouve message.
    ''' </summary>
    Public Shared ImportDirectory As String
    Public Shared DefaultDirectory As String 'Répertoire où les données sont par défaut
    ''' <summary>
    ''' Path of the last list saved or opened. SaveListToPath and OpenList write it, then save the
    ''' settings, so that StartupAction "3" can reopen it at the next start.
    ''' </summary>
    Public Shared CurrentListPath As String
    Public Shared SettingsFileName As String 'diverses infos à garder entre chaque utilisation
    Public LayoutFileName As String ' Layout des barres d'outils (positions et dimensions)
    Public HelpFileName As String ' Nom de l'aide
    Public Shared DataFileExtension As String
    Public Shared ListFileExtension As String
    Public Shared EditionCode As String

    Public Shared DatabaseFileName As String
    ''' <summary>
    ''' Database file name with its extension, returned by the database dialogs. An empty value
    ''' means nothing was chosen. UpdateListBarTitle cuts its last four characters, so it is
    ''' expected to end in a dot and a three-letter extension.
    ''' </summary>
    Public Shared NewDatabaseName As String 'Nom de la base de données
    Public Shared PendingName As String
    Public Shared DatabasePath As String 'Répertoire + nom de la BDD
    ''' <summary>
    ''' Created once, on the first run, when the settings hold no value. It is saved at once, so
    ''' later starts reuse the same value.
    ''' </summary>
    Public Shared InstallId As String
    Public Shared LicenseKeyPart2 As String
    ''' <summary>
    ''' Joined with LicenseKeyPart2 after trimming to form LicenseId. For example, "AB " and " 12"
    ''' give "AB12".
    ''' </summary>
    Public Shared LicenseKeyPart1 As String
    Public Shared LicenseId As String
    Public Shared LicenseKey As String
    ''' <summary>
    ''' True only when KeyValidator reports both its licence flag and its check flag. It decides
    ''' between the plain title and the trial check, and whether the payment item is added to the
    ''' menu.
    ''' </summary>
    Public Shared IsLicensed As Boolean

    ''' <summary>
    ''' Number of trial days. It is used in the trial registry key name, in the expiry date written
    ''' on the first run, and in the messages shown.
    ''' </summary>
    Public TrialDays As Integer = 30
    Public RegistryKeyInfix As String

    ''' <summary>
    ''' Set only by CheckTrialPeriod, when fewer than one trial day remains. When the program is
    ''' also unlicensed, InitializeApplication ends the process.
    ''' </summary>
    Public Shared IsTrialExpired As Boolean
    ''' <summary>
    ''' Filled from the server reply in InitializeApplication when ServerSyncEnabled is "1".
    ''' Otherwise it keeps its default.
    ''' </summary>
    Public Shared AvailableVersion As String
    ''' <summary>
    ''' After the import dialog closes, the value "OK" makes menuClick call ApplyPendingImport. The
    ''' value is then reset to empty, so it is acted on once.
    ''' </summary>
    Public Shared ImportStatus As String
    Public Shared PendingListPath As String
    Public Shared PendingListKind As String
    ''' <summary>
    ''' Updated on every MDI child activation. CreateListWindow copies its window state, and bClose,
    ''' OpenPrint and Rename act on it.
    ''' </summary>
    Public Shared ActiveListWindow As ListWindow
    Public Shared FocusedListWindow As ListWindow
    Public Shared PendingCount As Integer
    Public Shared LastCount As Integer
    Public Shared SenderTag As Object
    Public Shared LastBounds As System.Drawing.Rectangle
    Public Shared LastLocation As Point
    Public Shared WaitCursor As Cursor
    Public Shared Shadows DefaultCursor As Cursor

    Public ButtonStyleCode As String
    Public ImagePositionCode As String
    Public Shared BorderPen As Pen
    Public Shared HeaderFont As Font
    Public Shared ItemFont As Font
    ''' <summary>
    ''' Last MDI arrangement recorded by CreateListWindow or CycleWindowLayout. The Cascade and Tile
    ''' menu items don't update it, so the toolbar cycle continues from the recorded value.
    ''' </summary>
    Public CurrentLayout As MdiLayout

    ''' <summary>
    ''' Flags and names read by ApplyPendingImport. Each flag is cleared there once its part of the
    ''' import is done.
    ''' </summary>
    Public Shared HasPendingListLoad As Boolean
    Public Shared PendingListName As String
    Public Shared HasPendingImportFile As Boolean
    Public Shared PendingImportBaseName As String

    Public Shared ZeroIncrementText As String
    Public Shared FileAlreadyOpenText As String

    ''' <summary>
    ''' Set at the end of InitializeApplication, so that a second call, such as the one from Load,
    ''' returns at once.
    ''' </summary>
    Dim InclusOk As Boolean = False

    'StartupAction definit ce que l'on fait au démarrage.
    '1 -> on ne fait rien
    '2 -> on crée une nouvelle liste
    '3 -> on ouvre le fichier ouvert dernièrement
    Public Shared StartupAction As String = "2"
    ''' <summary>
    ''' "1" turns on the usage report and the version check at start-up. Any other value replaces
    ''' them with a one-second pause.
    ''' </summary>
    Public Shared ServerSyncEnabled As String = "1"

    ''' <summary>
    ''' Single shared article panel, hosted by the list bar. Every database change below reloads
    ''' this same instance.
    ''' </summary>
    Public Shared ArticlesView As ArticlePanel = New ArticlePanel
    Public Shared RecipesView As RecipeControl = New RecipeControl

    ''' <summary>
    ''' Fills only the fields that depend on ShopCode and LanguageCode. With a ShopCode other than
    ''' "S" or "C", the edition fields stay unset.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' Resource base name built from the language code. For example, a code "en" gives
        ' "Shopping.Langueen".
        ResourceBaseName = "Shopping.Langue" + LanguageCode
        Select Case ShopCode
            Case "S"
                AppTitle = "Shopping 2.0.4"
                ReleaseDate = "Janvier 2005"
                SupportEmail = "shopping@bradevo.com"
                WebsiteUrl = "www.bradevo.com"
                ' The file names start with a backslash so that they can be appended directly to
                ' AppDirectory. For example, "<install dir>" plus "\Shopping.cfg" gives "<install
                ' dir>\Shopping.cfg".
                SettingsFileName = "\Shopping.cfg"
                LayoutFileName = "\Shop.cfg"
                HelpFileName = "\Shopping.chm"
                DataFileExtension = ".bsh"
                ListFileExtension = ".lsh"
                ' Middle part of the trial registry key name built in CheckTrialPeriod. For
                ' example, "S", this infix and 30 days give "S-3-8-30".
                RegistryKeyInfix = "-3-8-"
                EditionCode = "E"
            Case "C"
                AppTitle = "Checking 2.0.4"
                ReleaseDate = "Janvier 2005"
                SupportEmail = "checking@bradevo.com"
                WebsiteUrl = "www.bradevo.com"
                SettingsFileName = "\Checking.cfg"
                LayoutFileName = "\Check.cfg"
                HelpFileName = "\Checking.chm"
                DataFileExtension = ".bch"
                ListFileExtension = ".lch"
                RegistryKeyInfix = "-4-8-"
                EditionCode = "F"
        End Select
    End Sub

    ''' <summary>
    ''' Order of work: set the culture, load the settings, read localized texts, create the install
    ''' id, check the licence or trial, build the form, report usage, then build the bars and
    ''' restore their layout.
    ''' </summary>
    Public Sub InitializeApplication()

        If InclusOk Then Exit Sub
        Dim local = Reflection.Assembly.GetExecutingAssembly()

        If LanguageCode <> "" Then
            ' The culture is set before the first GetLocalizedText call, so that every text below
            ' comes from the chosen language.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(LanguageCode)
        End If
        AppDirectory = System.IO.Path.GetDirectoryName(local.Location)

        ' Settings are loaded before InstallId and the licence parts are read below.
        ConfigFile.Load(AppDirectory + SettingsFileName)

        ZeroIncrementText = GetLocalizedText("ValNulInc")
        FileAlreadyOpenText = GetLocalizedText("FichierDeja")

        If InstallId = "" Then
            InstallId = KeyValidator.BuildTimestamp()
            ConfigFile.Save(AppDirectory + SettingsFileName)
        End If

        LicenseId = Trim(LicenseKeyPart1) + Trim(LicenseKeyPart2)

        ' Both validator flags must be true. The And of the two is converted to a Boolean.
        IsLicensed = CType(KeyValidator.LicenseValid And KeyValidator.CheckCodeValid, Boolean)

        If IsLicensed Then
            Text = AppTitle
        Else
            CheckTrialPeriod()
        End If
        ' End stops the process immediately: no form is closed and no settings or layout are
        ' saved.
        If IsLicensed = False And IsTrialExpired Then End

        ' InitializeComponent reads the title from the resources; the licence or trial title set
        ' above is kept.
        Dim title As String = Text
        InitializeComponent()
        Text = title

        If ServerSyncEnabled = "1" Then 'envoi identifiants
            Dim Valeurs As String
            ' Builds a query string. For example, id "AB12" in edition "Shopping 2.0.4" with
            ' language "fr" gives "?id=AB12&cle=<key>&appli=Shopping 2.0.4 -
            ' fr&inst=<id>&mode=Auto".
            Valeurs = "?id=" + LicenseId
            Valeurs = Valeurs & "&cle=" & LicenseKey
            Valeurs = Valeurs & "&appli=" & AppTitle & " - " & LanguageCode
            Valeurs = Valeurs & "&inst=" & InstallId
            Valeurs = Valeurs & "&mode=Auto"

            OnlineService.ReportUsage(Valeurs)

            ' Each line of the reply is split as "code;version". Every line whose first field
            ' equals ShopCode sets AvailableVersion, so the last matching line wins.
            Dim sp() As String = Split(OnlineService.FetchInfo(), vbLf)
            Dim iii As Integer
            For iii = 0 To sp.Length - 1
                Dim spx() As String = Split(sp(iii), ";")
                If spx(0) = ShopCode Then
                    AvailableVersion = spx(1)
                End If
            Next
        Else
            ' Pause used in place of the network round trip when the server calls are turned off.
            System.Threading.Thread.Sleep(1000)
        End If

        If IsLicensed Or Not IsTrialExpired Then
            ' Layout is suspended while four bars are added, then resumed once the saved layout
            ' has been applied.
            BarManager.SuspendLayout = True
            BuildListBar()
            ' With Option Strict Off these values are stored as the strings "2" and "0", and are
            ' converted back when BuildIconBar assigns them to each button. They must be set
            ' before BuildIconBar runs.
            ButtonStyleCode = 2
            ImagePositionCode = 0
            BuildIconBar()
            ' Bars are added in the order list bar, icon bar, menu bar, recipes bar. If the
            ' manager holds no other bars, this order makes InitBarres' Bars(1) the icon bar and
            ' Bars(2) the menu bar.
            BuildMenuBar()
            BuildRecipesBar()

            'Recharger la position des barres si elle existe
            Try
                ' A saved layout restores every bar's position, so it is read once all the bars
                ' exist. If the file is missing or invalid, the list bar falls back to the left side.
                BarManager.LoadLayout(AppDirectory + LayoutFileName)
            Catch
                'If the layout string is invalid
                BarManager.Bars("BarListe").DockSide = DevComponents.DotNetBar.eDockSide.Left
            End Try
            BarManager.SuspendLayout = False

        End If
        InclusOk = True
    End Sub

    ''' <summary>
    ''' Runs InitializeApplication if it hasn't run yet, then carries out StartupAction.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If InclusOk = False Then
            InitializeApplication()
        End If
        Select Case StartupAction

            Case "1"
                'Rien
            Case "2"
                'creer une nouvelle liste
                CreateListWindow(True)
            Case "3"
                ' Nothing is opened when no list path is remembered.
                If CurrentListPath <> "" Then
                    ' Creates an unnamed window first, because OpenList fills whichever MDI child
                    ' is active.
                    CreateListWindow(False)
                    Cursor.Current = Cursors.WaitCursor
                    OpenList(CurrentListPath)
                    Cursor.Current = Cursors.Default
                End If

        End Select
        ' The tab strip is tied to this MDI form after any start-up window has been created.
        TabStrip.MdiForm = Me
    End Sub

    ''' <summary>
    ''' When x is True the user is asked for a name, with the default "&lt;Liste_&gt; N", where N is
    ''' the number of open children plus one. For example, with two lists open the default ends in
    ''' "3". Cancel returns before any window is made. When x is False the title set below is empty
    ''' until the caller sets it, as OpenList and ApplyPendingImport do.
    ''' </summary>
    Public Sub CreateListWindow(ByVal x As Boolean)

        Dim NomListe As String

        Dim max As Integer = MdiChildren.Length + 1
        Dim mb As New MessBox.MessageDialog
        Dim ll As String = GetLocalizedText("Liste_") & " " & CStr(max)
        If x = True Then
            If mb.Show(GetLocalizedText("NouvListe"), "", NomListe, True, ll, MessBox.MessageButtons.CancelOK, AppTitle) = MessBox.MessageResult.Cancel Then Exit Sub
        End If

        Dim f As New ListWindow()
        f.MdiParent = Me

        ' The first window opens maximized. Later windows copy the active window's state, except
        ' that a minimized state becomes Normal.
        If ActiveListWindow Is Nothing Then

            f.WindowState = System.Windows.Forms.FormWindowState.Maximized

        Else
            Select Case ActiveListWindow.WindowState
                Case FormWindowState.Normal
                    f.WindowState = FormWindowState.Normal
                Case FormWindowState.Maximized
                    f.WindowState = FormWindowState.Maximized
                Case FormWindowState.Minimized
                    f.WindowState = FormWindowState.Normal
            End Select

        End If

        ' Show makes the new window the active child, which activation then records in
        ' ActiveListWindow. Callers that pass False rely on this.
        f.Show()
        f.Update()

        f.Text = NomListe

        ' With more than one child the windows are tiled horizontally. The layout is recorded
        ' so that CycleWindowLayout continues its cycle from here.
        If MdiChildren.Length > 1 Then

            Me.LayoutMdi(MdiLayout.TileHorizontal) : CurrentLayout = MdiLayout.TileHorizontal
        End If

    End Sub

    ''' <summary>
    ''' Item names such as "bSave" are the keys that menuClick switches on. Renaming an item
    ''' here without changing menuClick leaves it doing nothing.
    ''' </summary>
    Public Sub BuildMenuBar()
        ' The menu bar uses the 16-pixel images. ImageIndex values below refer to that list.
        BarManager.Images = ImageList16

        Dim b As DevComponents.DotNetBar.Bar = New DevComponents.DotNetBar.Bar("Standard")

        b.MenuBar = True ' set the toolbar to a menubar
        b.Stretch = True
        b.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        b.ItemsContainer.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        BarManager.Bars.Add(b)
        b.DockSide = DevComponents.DotNetBar.eDockSide.Top

        Dim m As DevComponents.DotNetBar.ButtonItem, sm As DevComponents.DotNetBar.ButtonItem
        m = New DevComponents.DotNetBar.ButtonItem("bFile", "&" & GetLocalizedText("Fichier"))
        b.Items.Add(m)
        sm = New DevComponents.DotNetBar.ButtonItem("bNewList", "&" & GetLocalizedText("NouvListe"))
        sm.ImageIndex = 0
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bOpenCourses", "&" & GetLocalizedText("OuvrirListe"))
        sm.ImageIndex = 2
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bClose", "&" & GetLocalizedText("FermerListe"))
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bSave", GetLocalizedText("EnregistrerListe"))
        sm.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlS)
        sm.ImageIndex = 3
        m.SubItems.Add(sm)
        ' BeginGroup draws a separator above the item it is set on.
        sm.BeginGroup = True

        sm = New DevComponents.DotNetBar.ButtonItem("bSaveAs", GetLocalizedText("EnregistrerListeSous"))
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bPrint", GetLocalizedText("Imprimer"))
        sm.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        sm.ImageIndex = 4
        m.SubItems.Add(sm)

        sm.BeginGroup = True

        '---------Bases de données
        sm = New DevComponents.DotNetBar.ButtonItem("bNewBdd", GetLocalizedText("NouvBdD"))

        sm.ImageIndex = 1
        m.SubItems.Add(sm)
        sm.BeginGroup = True
        sm = New DevComponents.DotNetBar.ButtonItem("bOpenBdd", GetLocalizedText("OuvrirBdD"))
        sm.ImageIndex = 2
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bEditBdd", GetLocalizedText("EditerBdD"))

        sm.ImageIndex = 2
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bDeleteBdd", GetLocalizedText("SupprimerUneBdD"))
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bQuit", GetLocalizedText("Quitter"))
        sm.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlQ)

        m.SubItems.Add(sm)
        sm.BeginGroup = True
        m = New DevComponents.DotNetBar.ButtonItem("bParam", GetLocalizedText("Parametres"))
        b.Items.Add(m)

        sm = New DevComponents.DotNetBar.ButtonItem("bCateg", GetLocalizedText("Categ"))
        m.SubItems.Add(sm)
        sm = New DevComponents.DotNetBar.ButtonItem("bUni", GetLocalizedText("Unit"))
        m.SubItems.Add(sm)
        ' The store settings item exists only in the "S" edition, so bMagas can only be clicked
        ' there.
        If ShopCode = "S" Then
            sm = New DevComponents.DotNetBar.ButtonItem("bMagas", GetLocalizedText("Magas"))
            m.SubItems.Add(sm)
        End If

        If ShopCode = "S" Then
            sm = New DevComponents.DotNetBar.ButtonItem("bFich", GetLocalizedText("FichiersDefs"))
        Else
            sm = New DevComponents.DotNetBar.ButtonItem("bFich", GetLocalizedText("FichiersDef"))
        End If
        m.SubItems.Add(sm)
        sm = New DevComponents.DotNetBar.ButtonItem("bOptions", GetLocalizedText("Options"))
        m.SubItems.Add(sm)

        m = New DevComponents.DotNetBar.ButtonItem("bWind", GetLocalizedText("Affichage"))
        b.Items.Add(m)

        sm = New DevComponents.DotNetBar.ButtonItem("bCascade", GetLocalizedText("Cascade"))
        m.SubItems.Add(sm)
        sm = New DevComponents.DotNetBar.ButtonItem("bHori", GetLocalizedText("Horizon"))
        m.SubItems.Add(sm)
        sm = New DevComponents.DotNetBar.ButtonItem("bVerti", GetLocalizedText("Vertic"))
        m.SubItems.Add(sm)
        sm = New DevComponents.DotNetBar.ButtonItem("bWinit", GetLocalizedText("ParDef"))
        m.SubItems.Add(sm)
        sm.BeginGroup = True

        m = New DevComponents.DotNetBar.ButtonItem("b", "&?")
        b.Items.Add(m)

        sm = New DevComponents.DotNetBar.ButtonItem("bHelp", GetLocalizedText("Aide"))
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bBradeVo", "&BradeVo.com")
        m.SubItems.Add(sm)

        ' The payment item is offered only while the program is unlicensed.
        If IsLicensed = False Then
            sm = New DevComponents.DotNetBar.ButtonItem("bYaskifo", GetLocalizedText("Paiement"))
            m.SubItems.Add(sm)
        End If

        sm = New DevComponents.DotNetBar.ButtonItem("bRegister", GetLocalizedText("Enregistrement"))
        m.SubItems.Add(sm)

        sm = New DevComponents.DotNetBar.ButtonItem("bAbout", GetLocalizedText("APropos"))
        m.SubItems.Add(sm)
        b.RecalcLayout()

    End Sub


    ''' <summary>
    ''' Toolbar names "bSave2" and "bPrint2" differ from the menu names but lead to the same
    ''' actions in menuClick. A copy of each button is also registered with the manager.
    ''' </summary>
    Public Sub BuildIconBar()
        Dim b As DevComponents.DotNetBar.Bar = New DevComponents.DotNetBar.Bar("Icons")

        BarManager.Images = ImageList24
        b.CanHide = True ' Can display the toolbar in cascading menu
        b.Stretch = True ' Make the toolbar stretched
        b.ItemsContainer.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        b.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        b.WrapItemsDock = True
        b.WrapItemsFloat = False
        b.MenuBar = False
        BarManager.Bars.Add(b)
        b.DockSide = DevComponents.DotNetBar.eDockSide.Top

        Dim test As DevComponents.DotNetBar.ButtonItem, stest As DevComponents.DotNetBar.ButtonItem

        test = New DevComponents.DotNetBar.ButtonItem("bNewList")
        b.Items.Add(test)

        ' Every button takes the style and image position set in InitializeApplication before this
        ' method runs.
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode

        test.ImageIndex = 0
        test.Text = GetLocalizedText("Nouvelle") & vbCrLf & GetLocalizedText("liste")
        test.Category = "Standard"

        ' Each toolbar button is also added to the manager's item collection as a copy, so the
        ' collection holds a separate object from the one on the bar.
        BarManager.Items.Add(test.Copy)

        test = New DevComponents.DotNetBar.ButtonItem("bOpenCourses")
        b.Items.Add(test)
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 2
        test.Text = GetLocalizedText("Ouvrir") & vbCrLf & GetLocalizedText("uneListe")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)

        test = New DevComponents.DotNetBar.ButtonItem("bSave2")
        b.Items.Add(test)
        test.BeginGroup = False
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 3
        test.Text = GetLocalizedText("Enregistrer") & vbCrLf & GetLocalizedText("LaListe")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)


        test = New DevComponents.DotNetBar.ButtonItem("bPrint2")
        b.Items.Add(test)
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 4
        test.Text = GetLocalizedText("Imprimer") & vbCrLf & GetLocalizedText("laliste")
        ' Ctrl+P is also registered on the menu's bPrint item. Both names call OpenPrint in
        ' menuClick.
        test.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)

        ' This button has no name, so clicking it does nothing, because menuClick exits on an
        ' empty name. Only its sub items act.
        test = New DevComponents.DotNetBar.ButtonItem()
        b.Items.Add(test)
        test.BeginGroup = True
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 1
        test.Text = GetLocalizedText("Bases") & vbCrLf & GetLocalizedText("deDonnees")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)

        stest = New DevComponents.DotNetBar.ButtonItem("bNewBdd", GetLocalizedText("NouvBdD"))
        stest.ImageIndex = 1
        ' Sub items are added as copies. The names are kept, so menuClick handles them like the
        ' menu entries.
        test.SubItems.Add(stest.Copy)
        stest = New DevComponents.DotNetBar.ButtonItem("bOpenBdd", GetLocalizedText("OuvrirBdD"))
        stest.ImageIndex = 2
        test.SubItems.Add(stest.Copy)
        stest = New DevComponents.DotNetBar.ButtonItem("bDeleteBdd", GetLocalizedText("SupprimerUneBdD"))
        test.SubItems.Add(stest.Copy)
        stest = New DevComponents.DotNetBar.ButtonItem("bEditBdd", GetLocalizedText("EditerBdD"))
        test.SubItems.Add(stest.Copy)


        ' Export and import buttons exist only in the "S" edition, matching the import file name
        ' "Shopping.cou" used in menuClick.
        If ShopCode = "S" Then
            Dim bExport As DevComponents.DotNetBar.ButtonItem
            bExport = New DevComponents.DotNetBar.ButtonItem("bExport")
            b.Items.Add(bExport)
            bExport.BeginGroup = True
            bExport.ButtonStyle = ButtonStyleCode
            bExport.ImagePosition = ImagePositionCode
            bExport.ImageIndex = 5
            bExport.Text = GetLocalizedText("Exporter") & vbCrLf & GetLocalizedText("pourPPC")
            bExport.Category = "Standard"
            BarManager.Items.Add(bExport.Copy)

            bExport = New DevComponents.DotNetBar.ButtonItem("bImport")
            b.Items.Add(bExport)
            bExport.ButtonStyle = ButtonStyleCode
            bExport.ImagePosition = ImagePositionCode
            bExport.ImageIndex = 6
            bExport.Text = GetLocalizedText("Importer")
            bExport.Category = "Standard"
            BarManager.Items.Add(bExport.Copy)

        End If

        ' bFenetres calls CycleWindowLayout, so each click moves to the next window arrangement.
        test = New DevComponents.DotNetBar.ButtonItem("bFenetres")
        b.Items.Add(test)
        test.BeginGroup = True
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 10
        test.Text = GetLocalizedText("Affichage")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)

        ' Reuses the name bCateg, so this button opens the settings dialog on the categories tab,
        ' like the menu item of the same name.
        test = New DevComponents.DotNetBar.ButtonItem("bCateg")
        b.Items.Add(test)
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 7
        test.Text = GetLocalizedText("Parametres")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)

        ' Named bHelp, so it only opens the help file, even though its label also mentions About.
        test = New DevComponents.DotNetBar.ButtonItem("bHelp")
        b.Items.Add(test)
        test.BeginGroup = True
        test.ButtonStyle = ButtonStyleCode
        test.ImagePosition = ImagePositionCode
        test.ImageIndex = 8
        test.Text = GetLocalizedText("Aide") & vbCrLf & GetLocalizedText("APropos")
        test.Category = "Standard"
        BarManager.Items.Add(test.Copy)
    End Sub

    ''' <summary>
    ''' The name "BarListe" is the key used by UpdateListBarTitle, InitBarres and the layout
    ''' fallback in InitializeApplication. Renaming it breaks all three. No dock side is set here.
    ''' It comes from the saved layout or from that fallback.
    ''' </summary>
    Public Sub BuildListBar()
        Dim b As DevComponents.DotNetBar.Bar = New DevComponents.DotNetBar.Bar("Liste d'articles")
        b.Name = "BarListe"
        b.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        b.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        b.Stretch = True

        b.AutoHideAnimationTime = 0 ' No animation when it pops up
        b.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption

        b.DockedBorderStyle = DevComponents.DotNetBar.eBorderType.SingleLine

        b.CaptionBackColor = Color.LightSteelBlue
        b.CanHide = True

        BarManager.Bars.Add(b)

        Dim dci As DevComponents.DotNetBar.DockContainerItem = New DevComponents.DotNetBar.DockContainerItem("leftDockItem1", "Articles")
        b.Items.Add(dci)
        dci.ImageIndex = 2
        dci.Control = ArticlesView
        ' Mid drops the leading backslash of DatabaseFileName, so "\Maison.bsh" becomes
        ' "Maison.bsh". UpdateListBarTitle then cuts the extension.
        UpdateListBarTitle(Mid(DatabaseFileName, 2, Len(DatabaseFileName) - 1), ArticlesView.lvArt1.Items.Count)
        ' Initial width of the panel. The minimum size below keeps the article list usable when it
        ' is resized.
        dci.Width = 350

        dci.MinimumSize = New Size(310, 310)

    End Sub

    ''' <summary>
    ''' Unlike the list bar, this bar is docked left here directly, and a saved layout can move it
    ''' afterwards.
    ''' </summary>
    Private Sub BuildRecipesBar()
        Dim b As DevComponents.DotNetBar.Bar = New DevComponents.DotNetBar.Bar("Recettes")
        b.Name = "JCBar1"
        b.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        b.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        b.Stretch = True

        b.AutoHideAnimationTime = 0 ' No animation when it pops up
        b.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption

        b.DockedBorderStyle = DevComponents.DotNetBar.eBorderType.SingleLine

        b.CaptionBackColor = Color.LightSteelBlue
        b.CanHide = True

        BarManager.Bars.Add(b)
        b.DockSide = DevComponents.DotNetBar.eDockSide.Left

        Dim dci As DevComponents.DotNetBar.DockContainerItem = New DevComponents.DotNetBar.DockContainerItem("leftDockItem1", "Recettes")
        b.Items.Add(dci)
        dci.ImageIndex = 2

        dci.Control = RecipesView
        dci.Width = 350

        dci.MinimumSize = New Size(400, 225)

    End Sub

    'Click sur un menu ou un bouton
    Private Sub menuClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarManager.ItemClick
        ' Handles clicks from every bar of the manager. Items without a name and system items are
        ' ignored, and any other name not listed below does nothing.
        Dim Menu As DevComponents.DotNetBar.BaseItem = CType(sender, DevComponents.DotNetBar.BaseItem)

        If Menu Is Nothing Or Menu.Name = "" Or Menu.SystemItem Then Exit Sub

        Select Case Menu.Name
            Case "bNewList"
                CreateListWindow(True)
            Case "bOpenCourses"
                OuvreListe()
            Case "bSave"
                SaveActiveList()

            Case "bSave2" 'bouton de la barre d'outils
                SaveActiveList()

            Case "bSaveAs"
                SaveListAs()

            Case "bClose"
                ' Closes only the active list. The window itself handles any unsaved changes.
                If Not ActiveListWindow Is Nothing Then ActiveListWindow.Close()

            Case "bNewBdd"
                'Boite de dialogue pour créer la nouvelle base
                nouvelleBdd()
            Case "bOpenBdd"
                OuvrirBdd()
            Case "bEditBdd"
                'Fenetre d'édition nom des bdd
                Dim f As New DatabaseEditForm
                f.ShowDialog()
            Case "bDeleteBdd"
                DeleteBdd()
            Case "bPrint"
                OpenPrint(sender, e)
            Case "bPrint2"
                OpenPrint(sender, e)
            Case "bQuit"
                Me.Close()

            Case "bFenetres"
                CycleWindowLayout()
            Case "bWinit"
                InitBarres()

            Case "bExport"
                Dim fm As New ExportForm
                fm.Show()
            ' The file check is case-insensitive, comparing upper-case names. Any exception in
            ' this block, including one from the import dialog or from ApplyPendingImport, is
            ' reported as the RepertoireNonTrouve message.
            Case "bImport"
                Try
                    Dim dir As New System.IO.DirectoryInfo(ImportDirectory)

                    Dim filesPIN() As System.IO.FileInfo = dir.GetFiles()
                    Dim fichierOk As Boolean = False
                    Dim file As System.IO.FileInfo
                    For Each file In filesPIN

                        If UCase(file.Name) = UCase("Shopping.cou") Then fichierOk = True

                    Next

                    If fichierOk = False Then

                        Dim MessEx As String
                        MessEx = GetLocalizedText("NonSynchro")
                        UtilityHelpers.ShowMessage(MessEx)
                        Exit Sub
                    End If

                    Dim x As New ImportForm
                    ' Suggested name for the imported list. Unlike CreateListWindow, no space is
                    ' inserted before the number.
                    x.ListNameTextBox.Text = GetLocalizedText("Liste_") & CStr(MdiChildren.Length + 1)
                    x.ShowDialog()

                    If ImportStatus = "OK" Then
                        ImportStatus = ""
                        ApplyPendingImport()
                    End If

                Catch
                    Dim MessEx As String
                    MessEx = GetLocalizedText("RepertoireNonTrouve")
                    UtilityHelpers.ShowMessage(MessEx)
                End Try
            Case "bCateg"
                OnglMenus("TabCateg")
            Case "bUni"
                OnglMenus("TabUnite")
            Case "bMagas"
                OnglMenus("TabMagasins")
            Case "bFich"
                OnglMenus("TabFichiers")
            Case "bOptions"
                OnglMenus("TabOptions")
            Case "bCascade"
                ' These three arrangements don't change CurrentLayout, so the next toolbar cycle
                ' step follows the last recorded layout.
                LayoutMdi(MdiLayout.Cascade)
            Case "bHori"
                LayoutMdi(MdiLayout.TileHorizontal)
            Case "bVerti"
                LayoutMdi(MdiLayout.TileVertical)
            Case "bHelp"
                Try

                    ' Opens the help file with the program the system associates with it. Any
                    ' failure, such as a missing file, shows the PasAide message.
                    Process.Start(AppDirectory + HelpFileName)
                Catch
                    Dim mess As String
                    mess = GetLocalizedText("PasAide")
                    UtilityHelpers.ShowMessage(mess)
                End Try
            Case "bBradeVo"
                Try
                    ' Failures to open the browser are ignored.
                    Process.Start("http://www.bradevo.com")
                Catch

                End Try
            Case "bYaskifo"
                Try
                    Process.Start("https://www.yaskifo.com/order.asp?VENDOR=VENDOR_ID")
                Catch

                End Try
            Case "bRegister"
                Dim xx As New RegisterForm
                xx.ShowDialog()

            Case "bAbout"
                Dim aa As New AboutForm
                aa.ShowDialog()

        End Select

    End Sub

    'Pour garder en mémoire quel est l'onglet en cours d'utilisation
    Private Sub MainForm_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MdiChildActivate
        ' ActiveMdiChild is Nothing when no child is active, so ActiveListWindow becomes Nothing.
        ' bClose and OpenPrint test for that.
        ActiveListWindow = CType(Me.ActiveMdiChild, ListWindow)
    End Sub


    ''' <summary>
    ''' Does nothing when the list is unchanged and already has a file. A list that was never saved
    ''' always goes through the save dialog, even when unchanged.
    ''' </summary>
    Public Sub SaveActiveList()
        If Me.ActiveMdiChild Is Nothing Then Exit Sub

        Dim x As ListWindow
        x = CType(Me.ActiveMdiChild, ListWindow)
        If x Is Nothing Then Exit Sub
        If x.IsModified = False And x.FilePath <> "" Then Exit Sub
        SaveListToPath(x, False)
    End Sub

    ''' <summary>
    ''' Always sends the list through the save dialog by passing saveAs = True. For a list with no
    ''' file yet this matches SaveActiveList.
    ''' </summary>
    Public Sub SaveListAs()
        If Me.ActiveMdiChild Is Nothing Then Exit Sub

        Dim x As ListWindow
        x = CType(Me.ActiveMdiChild, ListWindow)
        If x Is Nothing Then Exit Sub
        SaveListToPath(x, True)
    End Sub


    ''' <summary>
    ''' Picks the target path in three cases. A list with no file shows the dialog. Save As on a
    ''' saved list shows the dialog in the list's folder. A plain save reuses FilePath. The path is
    ''' then checked against the other open lists, the file is written, and it is recorded as the
    ''' start-up list.
    ''' </summary>
    Public Sub SaveListToPath(ByVal x As ListWindow, ByVal saveAs As Boolean)

        Dim NomFichier As String

        If x.FilePath = "" Then
            ' Default file name suffix: day, month and year separated by spaces, without zero
            ' padding. It follows the list title and " - ".
            Dim nomfic As String = DateAndTime.Day(Today) & " " & Month(Today) & " " & Year(Today)
            Dim ss As SaveFileDialog
            ss = Me.SaveDialog
            ss.InitialDirectory = DefaultDirectory
            ss.Filter = GetLocalizedText("Liste_") & " " & AppTitle & " (*" & ListFileExtension & ")|*" & ListFileExtension
            ss.FileName = x.Text & " - " & nomfic
            ' Only the local reference is dropped. The settings stay on Me.SaveDialog, which is
            ' shown next.
            ss = Nothing

            Dim RetrD As System.Windows.Forms.DialogResult
            RetrD = Me.SaveDialog.ShowDialog
            If Me.SaveDialog.FileName = "" Then Exit Sub

            If RetrD = System.Windows.Forms.DialogResult.OK Then
                NomFichier = Me.SaveDialog.FileName
            End If
            ' On cancel NomFichier stays empty. The duplicate check is then skipped, FilePath
            ' becomes empty and nothing is written. The shared SaveAccepted flag records the
            ' refusal for ListWindow.
            If RetrD = System.Windows.Forms.DialogResult.Cancel Then
                ListWindow.SaveAccepted = False
            End If
        Else
            'enregistrer sous
            If saveAs Then
                Dim ss As SaveFileDialog
                ss = Me.SaveDialog
                ss.InitialDirectory = System.IO.Path.GetDirectoryName(x.FilePath)
                ss.Filter = GetLocalizedText("Liste_") & " " & AppTitle & " (*" & ListFileExtension & ")|*" & ListFileExtension
                ss.FileName = x.Text
                ss = Nothing
                Dim RetrD As System.Windows.Forms.DialogResult
                RetrD = Me.SaveDialog.ShowDialog
                If Me.SaveDialog.FileName = "" Then Exit Sub

                If RetrD = System.Windows.Forms.DialogResult.OK Then
                    NomFichier = Me.SaveDialog.FileName
                Else
                    ' Cancelled: the list keeps its path.
                    Exit Sub
                End If

            Else
                NomFichier = x.FilePath
            End If
        End If
        Dim i As Integer

        'Ce fichier est-il deja ouvert
        For i = 0 To MdiChildren.Length - 1
            Dim f As ListWindow
            f = MdiChildren(i)
            If NomFichier <> "" And NomFichier = f.FilePath And Not f Is x Then
                Dim mess As String
                mess = GetLocalizedText("ListeOuverte")
                UtilityHelpers.ShowMessage(mess)
                Exit Sub
            End If
        Next

        If Me.SaveDialog.FileName = "" Then Me.SaveDialog.FileName = "1a2z3e4r5t6y7u8i9o0p"

        ' The path is stored on the window before SaveToFile, which writes to it. The settings are
        ' then saved so that the start-up action can reopen this list.
        x.FilePath = NomFichier
        'Met a jour le fichier chargé au démarrage

        If x.FilePath <> "" Then
            x.SaveToFile()
            CurrentListPath = x.FilePath
            ConfigFile.Save(AppDirectory + SettingsFileName)
        End If

    End Sub

    ''' <summary>
    ''' Shows the open dialog and refuses a file that is already open in another window. Otherwise
    ''' it creates an unnamed window and fills it through OpenList. The cursor is reset on every
    ''' path.
    ''' </summary>
    Private Sub OuvreListe()
        Dim RetrD As System.Windows.Forms.DialogResult
        Dim i As Integer

        With OpenDialog
            .InitialDirectory = DefaultDirectory
            .FileName = ""

            .Filter = GetLocalizedText("Liste_") & " " & AppTitle & " (*" & ListFileExtension & ")|*" & ListFileExtension
            RetrD = .ShowDialog
        End With

        If RetrD = System.Windows.Forms.DialogResult.OK Then
            'Verifie si fichier deja ouvert
            For i = 0 To MdiChildren.Length - 1
                Dim f As ListWindow
                f = MdiChildren(i)
                If Me.OpenDialog.FileName = f.FilePath Then
                    Dim mess As String
                    mess = GetLocalizedText("FichierOuvert")
                    UtilityHelpers.ShowMessage(mess)
                    Exit Sub
                End If
            Next
            'Creation d'une nouvelle liste

            CreateListWindow(False)
            'on lui dit d'ouvrir
            Cursor.Current = Cursors.WaitCursor
            OpenList(Me.OpenDialog.FileName)

        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reads a list file into the active child window. Each line is split on ";". Field 0 is
    ''' skipped. Fields 1, 2 and 4 are copied as text, and field 3 is the quantity. In the "S"
    ''' edition, field 5 is the unit price, and fields 6 to 8 are an optional RGB color. In the
    ''' other edition the color is in fields 5 to 7.
    ''' </summary>
    Private Sub OpenList(ByVal nomficC As String)
        Try

            Dim valeur As Single
            Dim fstto As System.IO.StreamReader = New System.IO.StreamReader(nomficC, System.Text.Encoding.UTF8)
            Dim f As ListWindow
            ' The caller must have created and activated the target window, because rows go to
            ' whatever child is active.
            f = CType(Me.ActiveMdiChild, ListWindow)

            Dim strZ2 As String
            Dim tableauStr As String()
            Dim lv As ListViewItem
            Try
            Do
                strZ2 = fstto.ReadLine
                If Not strZ2 Is Nothing Then

                    tableauStr = Split(strZ2, ";")

                    lv = New ListViewItem(tableauStr(1))
                    lv.SubItems.Add(tableauStr(2))

                    lv.SubItems.Add(CStr(CSng(UtilityHelpers.ParseDecimal(tableauStr(3)))))
                    lv.SubItems.Add(tableauStr(4))

                    If ShopCode = "S" Then
                        lv.SubItems.Add(CSng(UtilityHelpers.ParseDecimal(tableauStr(5))).ToString("C"))
                        ' The line total is quantity times price. For example, with field 3 read
                        ' as 2 and field 5 as 1.5, the row shows 1.5 and 3 in the current
                        ' culture's currency format.
                        valeur = CSng(UtilityHelpers.ParseDecimal(tableauStr(3))) * CSng(UtilityHelpers.ParseDecimal(tableauStr(5)))
                        lv.SubItems.Add(valeur.ToString("C"))

                        ' A color is present only when the line has at least nine fields. For
                        ' example, "...;255;200;200" sets a pink background.
                        If tableauStr.Length > 8 Then 'avec couleur
                            lv.BackColor = Color.FromArgb(CInt(tableauStr(6)), CInt(tableauStr(7)), CInt(tableauStr(8)))
                        End If

                    Else
                        If tableauStr.Length > 7 Then 'avec couleur
                            lv.BackColor = Color.FromArgb(CInt(tableauStr(5)), CInt(tableauStr(6)), CInt(tableauStr(7)))
                        End If
                    End If

                    f.ItemsListView.Items.Add(lv)
                End If
            Loop Until strZ2 Is Nothing
            Finally
                fstto.Close()
            End Try

            ' Reached only when the whole file was read. If any line fails, the outer Catch skips
            ' the path, title and settings updates, and the window keeps the rows added so far.
            f.FilePath = nomficC
            'Met a jour le dernier fichier ouvert
            CurrentListPath = f.FilePath

            ConfigFile.Save(AppDirectory + SettingsFileName)

            ' The window title becomes the file name with its extension.
            f.Text = System.IO.Path.GetFileName(nomficC)

            f.IsNewList = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores the bar positions in the layout file so that InitializeApplication restores them next
    ''' time. A failed write is ignored.
    ''' </summary>
    Private Sub MainForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try 'Si le chemin d'accès n'est pas trouvé

            BarManager.SaveLayout(AppDirectory + LayoutFileName)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The dialog returns its result through the shared NewDatabaseName, and an empty value means
    ''' nothing was chosen.
    ''' </summary>
    Private Sub nouvelleBdd()

        Dim x As New DatabaseNameDialog
        x.ShowDialog()

        If NewDatabaseName = "" Then
            Exit Sub
        End If

        ' DatabaseFileName keeps its leading backslash so it can be appended to AppDirectory.
        ' DatabasePath must be set before LoadArticles.
        DatabaseFileName = "\" & NewDatabaseName
        DatabasePath = AppDirectory & DatabaseFileName

        ' Reloads the shared article panel from the newly set DatabasePath.
        ArticlesView.LoadArticles()
        ' Settings are saved so that the chosen database is used at the next start.
        ConfigFile.Save(AppDirectory + SettingsFileName)

        UpdateListBarTitle(NewDatabaseName, ArticlesView.lvArt1.Items.Count)

    End Sub

    ''' <summary>
    ''' Same steps as nouvelleBdd, with the database chosen from the selection form instead of typed
    ''' as a new name.
    ''' </summary>
    Private Sub OuvrirBdd()

        Dim x As New DatabaseSelectionForm

        x.ShowDialog()

        If NewDatabaseName = "" Then Exit Sub

        DatabaseFileName = "\" & NewDatabaseName
        DatabasePath = AppDirectory & DatabaseFileName

        ArticlesView.LoadArticles()
        ConfigFile.Save(AppDirectory + SettingsFileName)
        UpdateListBarTitle(NewDatabaseName, ArticlesView.lvArt1.Items.Count)
    End Sub

    ''' <summary>
    ''' Only relabels the selection form and sets its shared _deleteMode flag before showing it. No
    ''' database fields of this form are changed here.
    ''' </summary>
    Private Sub DeleteBdd()
        Dim x As New DatabaseSelectionForm
        x.Text = GetLocalizedText("SupprimerUneBdD")
        x.OkPanel.Text = GetLocalizedText("Supprimer")

        DatabaseSelectionForm._deleteMode = True
        x.ShowDialog()

    End Sub

    'Met à jour le titre de la barre des articles
    Public Sub UpdateListBarTitle(ByVal x As String, ByVal y As Integer)
        Dim ActiveLib As String = GetLocalizedText("ListedA") & " - " & GetLocalizedText("BdD") & " : """ & Mid(x, 1, Len(x) - 4) & """"
        ActiveLib = ActiveLib & " - " & y & " " & GetLocalizedText("articles")
        BarManager.Bars("BarListe").Text = ActiveLib

    End Sub

    ''' <summary>
    ''' Opens the settings dialog for the current database on the tab named by x. The comparisons
    ''' are late-bound, and an unknown key leaves the dialog's default tab selected.
    ''' </summary>
    Private Sub OnglMenus(ByVal x As Object)
        Dim d As New ShoppingForm
        d.DataFilePath = DatabasePath
        If x = "TabCateg" Then
            d.OptionsTabs.SelectedTab = d.CategTab
        End If

        If x = "TabUnite" Then
            d.OptionsTabs.SelectedTab = d.UnitTab
        End If

        If x = "TabMagasins" Then
            d.OptionsTabs.SelectedTab = d.ShopTab
        End If

        If x = "TabFichiers" Then
            d.OptionsTabs.SelectedTab = d.FilesTab
        End If

        If x = "TabOptions" Then
            d.OptionsTabs.SelectedTab = d.MiscTab
        End If

        d.ShowDialog()
    End Sub

    ''' <summary>
    ''' The trial state is kept in a current-user registry key named from ShopCode, RegistryKeyInfix
    ''' and TrialDays. If the key exists, its value is decoded into the expiry date. If it doesn't,
    ''' this is the first run: the full trial is announced and today plus TrialDays is written.
    ''' Because TrialDays is part of the key name, changing it reads a different key.
    ''' </summary>
    Public Sub CheckTrialPeriod()
        Dim registry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(ShopCode & RegistryKeyInfix & Trim(Str(TrialDays)))
        Dim reste As Integer
        Dim aze As DateTime
        Dim aze2 As String = AppTitle & " - " & GetLocalizedText("VersionLimit") & " " & vbCrLf & vbCrLf

        If registry Is Nothing = False Then
            aze = DecodeExpiryDate(CType(registry.GetValue("Value"), String))
            ' Both OLE dates are whole days, so the difference is the number of days left. For
            ' example, an expiry ten days ahead gives 10. An expiry of today gives 0, which counts
            ' as expired.
            reste = CType(aze.ToOADate - Today.ToOADate, Integer)
            If reste < 1 Then
                'Version démo terminée
                IsTrialExpired = True
                Dim trm As New RegisterForm
                trm.ShowDialog()
            Else
                Me.Text = AppTitle & " - " & "{" & _
                GetLocalizedText("VersionLimit") & " " & GetLocalizedText("Reste") & " " & _
                CStr(reste) & " " & GetLocalizedText("joursdessai") & "}"
                aze2 = aze2 & GetLocalizedText("Reste") & " " & CStr(reste) & " " & GetLocalizedText("joursdessai") & vbCrLf
                aze2 = aze2 & GetLocalizedText("Enregistrez") & " http://www.bradevo.com ." & vbCrLf
                aze2 = aze2 & GetLocalizedText("Merci")
                UtilityHelpers.ShowMessage(aze2)

            End If

        Else

            Me.Text = AppTitle & " - " & "{" & _
                GetLocalizedText("VersionLimit") & " " & _
                GetLocalizedText("Reste") & " " & _
                CStr(TrialDays) & " " & _
                GetLocalizedText("joursdessai") & "}"


            aze2 = aze2 & GetLocalizedText("Premiere") & " " & AppTitle & "." & vbCrLf & vbCrLf
            aze2 = aze2 & GetLocalizedText("VousAvez") & " " & CStr(TrialDays) & " " & GetLocalizedText("joursdessai") & vbCrLf
            aze2 = aze2 & GetLocalizedText("Enregistrez") & " http://www.bradevo.com ." & vbCrLf
            aze2 = aze2 & GetLocalizedText("Merci")
            UtilityHelpers.ShowMessage(aze2)

            registry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ShopCode & RegistryKeyInfix & Trim(Str(TrialDays)))
            registry.SetValue("Value", EncodeExpiryDate())

        End If
    End Sub


    ''' <summary>
    ''' Reverses EncodeExpiryDate. Characters are read from last to first, and each character code
    ''' divided by 8, minus 6, gives one digit. For example, the pair Chr(112), Chr(72) is read as
    ''' 72 then 112, giving "3" then "8", so "38". The digit string is then converted to an OLE
    ''' date.
    ''' </summary>
    Private Function DecodeExpiryDate(ByVal encoded As String) As DateTime

        Dim y As String
        For z As Integer = Len(encoded) To 1 Step -1
            y = y & Trim(Str(Asc(Mid(encoded, z, 1)) / 8 - 6))
        Next
        Dim x As DateTime = DateTime.FromOADate(y)

        Return x

    End Function

    ''' <summary>
    ''' Today's OLE date is a whole number, so Str yields only digits. Each digit d, taken from last
    ''' to first, becomes Chr((d + 6) * 8). For example, "38" becomes Chr(112) followed by Chr(72).
    ''' </summary>
    Private Function EncodeExpiryDate() As String
        'Sert a retourner la clef
        Dim result As String = ""
        Dim y As String = Trim(Str(Today.ToOADate + TrialDays))

        For x As Integer = Len(y) To 1 Step -1
            result = result & Chr(Val(CDbl(Mid(y, x, 1)) + 6) * 8)

        Next
        Return result
    End Function

    'Permet d'ameliorer le redimensionnement auto des fenetres
    Private Sub CycleWindowLayout()

        Select Case CurrentLayout
            Case MdiLayout.TileHorizontal
                LayoutMdi(MdiLayout.TileVertical) : CurrentLayout = MdiLayout.TileVertical
            Case MdiLayout.TileVertical
                LayoutMdi(MdiLayout.Cascade) : CurrentLayout = MdiLayout.Cascade

            Case Else
                LayoutMdi(MdiLayout.TileHorizontal) : CurrentLayout = MdiLayout.TileHorizontal
        End Select
    End Sub

    ''' <summary>
    ''' Redocks the bars to their default sides without reading the layout file. Bars(1) and Bars(2)
    ''' are positions in the manager's collection, so they depend on the order in which the bars
    ''' were added.
    ''' </summary>
    Private Sub InitBarres()
        BarManager.SuspendLayout = True
        BarManager.Bars(2).DockSide = DevComponents.DotNetBar.eDockSide.Top
        BarManager.Bars(1).DockSide = DevComponents.DotNetBar.eDockSide.Top

        BarManager.Bars("BarListe").DockSide = DevComponents.DotNetBar.eDockSide.Left
        BarManager.SuspendLayout = False

    End Sub

    ''' <summary>
    ''' Shows a message instead of the print dialog when no list is active.
    ''' </summary>
    Public Sub OpenPrint(ByVal sender As Object, ByVal e As System.EventArgs)

        If ActiveListWindow Is Nothing Then
            'Aucune liste à imprimer
            Dim MessEx As String
            MessEx = GetLocalizedText("AucuneListeToPrint")
            UtilityHelpers.ShowMessage(MessEx)
        Else
            Dim p As New PrintForm
            p.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Applies the two parts of an import, each only when its flag is set. The first part loads
    ''' articles from the import file by pointing DatabasePath at it, then points DatabasePath at a
    ''' new ".bsh" file in the program directory and saves the articles there. The order matters:
    ''' the load must read the import file before the path changes.
    ''' </summary>
    Public Sub ApplyPendingImport()

        If HasPendingImportFile Then
            Dim y As DatabaseNameDialog = New DatabaseNameDialog

            NewDatabaseName = PendingImportBaseName & ".bsh"
            DatabasePath = ImportDirectory & "\Shopping.cou"
            ArticlesView.LoadArticles()
            DatabaseFileName = "\" & NewDatabaseName
            DatabasePath = AppDirectory & DatabaseFileName
            ConfigFile.Save(AppDirectory + SettingsFileName)
            UpdateListBarTitle(NewDatabaseName, ArticlesView.lvArt1.Items.Count)
            ArticlesView.Save(AppDirectory & DatabaseFileName, True)
            HasPendingImportFile = False
        End If

        If HasPendingListLoad Then
            CreateListWindow(False)

            ' ActiveListWindow already refers to the window just created, because Show in
            ' CreateListWindow activated it.
            ActiveListWindow.Text = PendingListName
            Dim valeur As Single
            Dim fstto As System.IO.StreamReader = New System.IO.StreamReader(ImportDirectory & "\Shopping.cou", System.Text.Encoding.UTF8)
            Dim f As ListWindow
            f = CType(Me.ActiveMdiChild, ListWindow)

            Dim strZ2 As String
            Dim tableauStr As String()
            Try
            Do
                strZ2 = fstto.ReadLine
                If Not strZ2 Is Nothing Then

                    tableauStr = Split(strZ2, ";")

                    ' Only lines whose first field is "L" are list rows. The fields are mapped so
                    ' that the columns match OpenList's "S" layout. Field 4 goes in the second
                    ' column, field 5 (the quantity) in the third, field 2 in the fourth, and
                    ' field 3 is the price.
                    If tableauStr(0) = "L" Then

                        Dim lv As ListViewItem = New ListViewItem(tableauStr(1))

                        lv.SubItems.Add(tableauStr(4))
                        lv.SubItems.Add(CStr(CSng(UtilityHelpers.ParseDecimal(tableauStr(5)))))
                        lv.SubItems.Add(tableauStr(2))

                        lv.SubItems.Add(CSng(UtilityHelpers.ParseDecimal(tableauStr(3))).ToString("C"))
                        valeur = CSng(UtilityHelpers.ParseDecimal(tableauStr(3))) * CSng(UtilityHelpers.ParseDecimal(tableauStr(5)))
                        lv.SubItems.Add(valeur.ToString("C"))

                        ArticlesView.SelectCategory(tableauStr(4))

                        ' The row color is taken from ArticlePanel's shared Red, Green and Blue
                        ' right after SelectCategory is called with the row's field 4.
                        lv.BackColor = System.Drawing.Color.FromArgb(ArticlePanel.Red, ArticlePanel.Green, ArticlePanel.Blue)

                        f.ItemsListView.Items.Add(lv)
                    End If

                End If
            Loop Until strZ2 Is Nothing
            Finally
                fstto.Close()
            End Try

            ' A path in the default directory, named after the imported list, is set. No file is
            ' written in this method.
            f.FilePath = DefaultDirectory & "/" & PendingListName & ".lsh"
            f.FinishImport(ActiveListWindow)
            f.IsNewList = False
            HasPendingListLoad = False
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a tab renames its list, like the Modify menu item.
    ''' </summary>
    Private Sub menuItemDoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabStrip.DoubleClick
        Rename()
    End Sub

    Private Sub MenuRename(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyMenuItem.Click
        Rename()
    End Sub

    ''' <summary>
    ''' Only a list that has never been saved can be renamed. A saved list is named after its file
    ''' and gets the FichierDejaNom message. The new name is trimmed and applied to both the tab and
    ''' the window. Cancel or a blank name changes nothing.
    ''' </summary>
    Private Sub Rename()
        Dim y As String

        Dim x As MessBox.MessageDialog
        Dim mb1 As MessBox.MessageResult
        If TabStrip.SelectedTab Is Nothing = False Then
            If ActiveListWindow.FilePath <> "" Then
                Dim mess As String
                mess = GetLocalizedText("FichierDejaNom")
                UtilityHelpers.ShowMessage(mess)
                Exit Sub
            End If
            x = New MessBox.MessageDialog
            Dim fenNom As String = TabStrip.SelectedTab.Text
            mb1 = x.Show("", "", y, True, fenNom, MessBox.MessageButtons.CancelOK, AppTitle)
            If mb1 = MessBox.MessageResult.OK And Trim(y) <> "" Then

                TabStrip.SelectedTab.Text = Trim(y)
                ActiveListWindow.Text = Trim(y)
            End If

        End If

    End Sub

End Class
