''' <summary>
''' Tests registration, the trial check, the About and Help menu entries and the saving of bar
''' positions by driving the real main window and its dialogs. Each test first resets the
''' application state. It then registers scripted answers with Steps before the call that opens a
''' modal window, because the driver's timer ticks inside that window's message loop. The answers
''' record labels, button states or message texts into locals or Messages, and the assertions check
''' them after the modal call returns.
''' </summary>
Public Class RegisterTests
    ''' <summary>
    ''' Note appends each message box text here; xUnit builds a new class instance for every test,
    ''' so the list starts empty in each one.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)

    <Fact>
    Public Sub RegistrationEnablesOkOnlyWithNamesAndKeyAndRefusesAWrongKey()
        App.Reset()
        Dim main = App.StartMain()
        Dim enabled As New List(Of Boolean)
        Steps(Upon("RegisterForm", Sub(f)
                                       Dim d = CType(f, RegisterForm)
                                       ' OK is sampled three times: on the blank form, after last
                                       ' name and key without a first name, and with all three
                                       ' fields filled, giving the asserted False, False, True.
                                       enabled.Add(d.OkButton.Enabled)
                                       d.NameTextBox.Text = "Lee"
                                       d.KeyTextBox.Text = "ABCDE12345ABCDE12345ABCDE"
                                       enabled.Add(d.OkButton.Enabled)
                                       d.FirstNameTextBox.Text = "Ann"
                                       ' The key submitted differs from the earlier one only in
                                       ' its last character; OK then raises the refusal message
                                       ' recorded by the second step, and Cancel closes the
                                       ' dialog.
                                       d.KeyTextBox.Text = "ABCDE12345ABCDE12345ABCDF"
                                       enabled.Add(d.OkButton.Enabled)
                                       Press(d.OkButton)
                                       Press(d.CancelButton)
                                   End Sub),
              Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bRegister")
        Assert.Equal({False, False, True}, enabled)
        Assert.Equal({"The registration key is not correct."}, Messages)
        ' A refused key must leave the static licence flag unset.
        Assert.False(MainForm.IsLicensed)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub ExpiredTrialShowsTheRegistrationWindowAndMarksTheCopyExpired()
        App.Reset()
        ' An expiry encoded zero days ahead makes the trial already over when it is checked.
        App.SetTrial(App.EncodedExpiry(0))
        Dim shown As Boolean
        Steps(Upon("RegisterForm", Sub(f)
                                       shown = True
                                       Press(CType(f, RegisterForm).CancelButton)
                                   End Sub))
        ' IsTrialExpired is shared static state, so it is cleared before and after the check to
        ' keep other tests independent.
        MainForm.IsTrialExpired = False
        Dim main As New MainForm
        ' Calling the check directly, without showing the main window, is enough to open the
        ' registration dialog, which the step cancels.
        main.CheckTrialPeriod()
        Assert.True(shown)
        Assert.True(MainForm.IsTrialExpired)
        MainForm.IsTrialExpired = False
        App.SetTrial(Nothing)
    End Sub

    <Fact>
    Public Sub TrialDateEncodingReadsBackAsTheExpiryDate()
        Dim probe As New MainForm
        probe.TrialDays = 45
        ' CallPrivate reaches the non-public encode and decode methods by reflection; with 45
        ' trial days the decoded date must be today plus 45.
        Dim encoded = CStr(CallPrivate(probe, "EncodeExpiryDate"))
        Assert.Equal(Today.AddDays(45), CType(CallPrivate(probe, "DecodeExpiryDate", encoded), Date))
        ' The stored text must not contain the plain OLE Automation number of that date.
        Assert.DoesNotContain(Today.AddDays(45).ToOADate().ToString(), encoded)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleDateMailAndSite()
        App.Reset()
        Dim main = App.StartMain()
        Dim shown As String = Nothing
        Steps(Upon("AboutForm", Sub(f)
                                    Dim d = CType(f, AboutForm)
                                    ' The four label texts are joined with a bar so that one
                                    ' assertion compares them all.
                                    shown = String.Join("|", d._lNomAppli2.Text, d._lDateAppli.Text, d._lEmail.Text, d._lSite.Text)
                                    Press(d._btOK)
                                End Sub))
        App.Menu(main, "bAbout")
        Assert.Equal("Shopping 2.0.4|Janvier 2005|shopping@bradevo.com|http://www.bradevo.com", shown)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub HelpWithoutItsFileSaysSo()
        App.Reset()
        Dim main = App.StartMain()
        Steps(Upon("MessageBoxForm", Note(Messages)))
        App.Menu(main, "bHelp")
        Assert.Equal({"The help file cannot be found."}, Messages)
        App.CloseMain(main)
    End Sub

    <Fact>
    Public Sub BarPlacesAreSavedOnQuitAndRestoredAtTheNextStart()
        App.Reset()
        Dim main = App.StartMain()
        ' The bar is moved to the right dock side before quitting, and the quit writes its side
        ' into Shop.cfg in the application folder.
        main.BarManager.Bars("BarListe").DockSide = DevComponents.DotNetBar.eDockSide.Right
        App.Menu(main, "bQuit")
        Assert.Contains("name=""BarListe"" side=""Right""", IO.File.ReadAllText(IO.Path.Combine(App.Folder, "Shop.cfg")))
        ' A second start reads that file back, so the bar's parent must now be the right dock
        ' site.
        main = App.StartMain()
        Assert.Same(main.RightDockSite, main.BarManager.Bars("BarListe").Parent)
        App.CloseMain(main)
    End Sub
End Class
