''' <summary>
''' Drives the message dialog through WindowDriver.Answer, which runs the given handler on the
''' MessageBoxForm once it opens, so each test sets up its click or key press before calling Show
''' and then checks the result Show returns. The tests fix which of bt1, bt2 and bt3 carries each
''' answer in every button mode, how Enter and Escape resolve from the form or from the answer
''' field, and that closing the window without a button gives None.
''' </summary>
Public Class MessBoxTests
    Private Const Enter As Char = ChrW(13)
    Private Const Escape As Char = ChrW(27)

    <Fact>
    Public Sub InputDialogReturnsTypedAnswerAndMovesButtonsDown()
        ' The handler runs while the dialog is modal, so it writes its readings into these locals
        ' for the asserts after Show returns.
        Dim buttonTop, statusTop, height As Integer
        WindowDriver.Answer("MessageBoxForm", Sub(f)
                                                  buttonTop = Find(f, "bt3").Top : statusTop = Find(f, "StatusBar").Top : height = f.Height
                                                  Find(f, "txtReponse").Text = "Groceries"
                                                  Click(f, "bt3")
                                              End Sub)
        Dim answer As String = ""
        Dim result = New MessageDialog().Show("Name?", "status", answer, True, "first", MessageButtons.CancelOK, "App")
        Assert.Equal(MessageResult.OK, result)
        Assert.Equal("Groceries", answer)
        ' With the answer field shown, bt3 must sit at top 110 and the status bar at 148, on a
        ' form 200 high.
        Assert.Equal({110, 148, 200}, {buttonTop, statusTop, height})
    End Sub

    <Theory>
    <InlineData(MessageButtons.OK, "bt2", MessageResult.OK)>
    <InlineData(MessageButtons.CancelOK, "bt2", MessageResult.Cancel)>
    <InlineData(MessageButtons.CancelOK, "bt3", MessageResult.OK)>
    <InlineData(MessageButtons.YesNo, "bt2", MessageResult.Yes)>
    <InlineData(MessageButtons.YesNo, "bt3", MessageResult.No)>
    <InlineData(MessageButtons.CancelYesNo, "bt1", MessageResult.Yes)>
    <InlineData(MessageButtons.CancelYesNo, "bt2", MessageResult.No)>
    <InlineData(MessageButtons.CancelYesNo, "bt3", MessageResult.Cancel)>
    Public Sub EachModeGivesItsButtonsTheirRoles(ByVal mode As MessageButtons, ByVal button As String, ByVal expected As MessageResult)
        Dim visible As Boolean
        WindowDriver.Answer("MessageBoxForm", Sub(f)
                                                  ' Visibility is read before the click, while the
                                                  ' form is still open.
                                                  visible = Find(f, button).Visible
                                                  Click(f, button)
                                              End Sub)
        Assert.Equal(expected, New MessageDialog().Show("Question", "status", mode, "App"))
        Assert.True(visible)
    End Sub

    <Theory>
    <InlineData(MessageButtons.OK, False, Enter, MessageResult.OK)>
    <InlineData(MessageButtons.OK, False, Escape, MessageResult.None)>
    <InlineData(MessageButtons.CancelOK, False, Enter, MessageResult.OK)>
    <InlineData(MessageButtons.CancelOK, True, Escape, MessageResult.Cancel)>
    <InlineData(MessageButtons.YesNo, True, Enter, MessageResult.Yes)>
    <InlineData(MessageButtons.YesNo, False, Escape, MessageResult.No)>
    <InlineData(MessageButtons.CancelYesNo, False, Enter, MessageResult.Yes)>
    <InlineData(MessageButtons.CancelYesNo, True, Escape, MessageResult.Cancel)>
    Public Sub EnterAndEscapeAnswerFromFormAndAnswerField(ByVal mode As MessageButtons, ByVal inField As Boolean, ByVal key As Char, ByVal expected As MessageResult)
        WindowDriver.Answer("MessageBoxForm", Sub(f)
                                                  Press(If(inField, Find(f, "txtReponse"), f), key)
                                                  ' A key that leaves the dialog open would keep Show
                                                  ' waiting, so the window is then closed, which by
                                                  ' the last test yields None.
                                                  If f.Visible Then f.Close()
                                              End Sub)
        Dim answer As String = ""
        Assert.Equal(expected, New MessageDialog().Show("Question", "status", answer, inField, "", mode, "App"))
    End Sub

    <Fact>
    Public Sub WindowClosedWithoutAButtonGivesNone()
        WindowDriver.Answer("MessageBoxForm", Sub(f) f.Close())
        Assert.Equal(MessageResult.None, New MessageDialog().Show("Done.", "App"))
    End Sub
End Class
