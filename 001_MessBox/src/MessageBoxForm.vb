''' <summary>
''' Shows a message with up to three buttons and an optional text box, and records which answer the
''' user chose. The constructor loads English button labels and defaults to CancelOK mode with a
''' None result. ConfigureMode then sets the layout, labels and focused button. Button clicks, and
''' Enter or Escape on the form or in the text box, all go through the three click handlers. These
''' turn the button position into a MessageResult for the stored mode and close the form, after
''' which ClickedBouton gives the answer. It stays None unless a handler ran.
''' </summary>
Friend Class MessageBoxForm

    ''' <summary>
    ''' Every click and key handler branches on this mode, so the same button means a different
    ''' result in each mode.
    ''' </summary>
    Private m_buttons As MessBox.MessageButtons
    ''' <summary>
    ''' After construction, only the three click handlers change this value.
    ''' </summary>
    Private m_clickedBouton As MessageResult

    Public ReadOnly Property ClickedBouton() As MessageResult
        Get
            Return m_clickedBouton
        End Get
    End Property

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Call Me.DoInitialiseResourceText_En()
        ' Labels are loaded before this because ConfigureMode copies them onto the buttons. This
        ' mode and result are what the handlers use if ConfigureMode is never called.
        m_buttons = MessBox.MessageButtons.CancelOK
        m_clickedBouton = MessBox.MessageResult.None
    End Sub

    ''' <summary>
    ''' When VisibleChamp is true, ResponseBox is shown with MsgChamp as its text and the lower
    ''' controls move down 40 pixels. The buttons go from 70 to 110, the status panel from 108 to
    ''' 148, and the form height from 160 to 200. Captions are read from the public text fields at
    ''' this moment, so later changes to those fields do not relabel the buttons.
    ''' </summary>
    Friend Sub ConfigureMode(ByVal buttons As MessBox.MessageButtons, ByVal VisibleChamp As Boolean, ByVal MsgChamp As String)
        Me.m_buttons = buttons
        Select Case VisibleChamp
            Case True
                Me.ResponseBox.Visible = True
                Me.ResponseBox.Text = MsgChamp
                Me.TertiaryButton.Top = 110
                Me.PrimaryButton.Top = 110
                Me.SecondaryButton.Top = 110
                Me.StatusPanel.Top = 148
                Me.Height = 200
            Case Else
                Me.ResponseBox.Visible = False
                Me.TertiaryButton.Top = 70
                Me.PrimaryButton.Top = 70
                Me.SecondaryButton.Top = 70
                Me.StatusPanel.Top = 108
                Me.Height = 160
        End Select

        ' The focused button is also the one the key handlers fire on Enter. That is Secondary
        ' (OK) in CancelOK, Primary in OK and YesNo, and Tertiary (Yes) in CancelYesNo.
        Select Case buttons
            Case MessBox.MessageButtons.CancelOK
                TertiaryButton.Visible = False
                PrimaryButton.Text = Me.CancelText
                PrimaryButton.Visible = True
                SecondaryButton.Text = Me.OkText
                SecondaryButton.Visible = True
                Me.SecondaryButton.Focus()
            Case MessBox.MessageButtons.OK
                TertiaryButton.Visible = False
                PrimaryButton.Text = Me.OkText
                PrimaryButton.Visible = True
                PrimaryButton.Focus()
                SecondaryButton.Visible = False
            Case MessBox.MessageButtons.YesNo
                TertiaryButton.Visible = False
                PrimaryButton.Text = Me.YesText
                PrimaryButton.Focus()
                PrimaryButton.Visible = True
                SecondaryButton.Text = Me.NoText
                SecondaryButton.Visible = True
            Case MessBox.MessageButtons.CancelYesNo
                TertiaryButton.Text = Me.YesText
                TertiaryButton.Visible = True
                TertiaryButton.Focus()
                PrimaryButton.Text = Me.NoText
                PrimaryButton.Visible = True
                SecondaryButton.Text = Me.CancelText
                SecondaryButton.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Tertiary is visible only in CancelYesNo, where it means Yes. The other modes map it to None.
    ''' </summary>
    Private Sub TertiaryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TertiaryButton.Click
        Select Case Me.m_buttons
            Case MessBox.MessageButtons.CancelOK
                Me.m_clickedBouton = MessBox.MessageResult.None
            Case MessBox.MessageButtons.OK
                Me.m_clickedBouton = MessBox.MessageResult.None
            Case MessBox.MessageButtons.YesNo
                Me.m_clickedBouton = MessBox.MessageResult.None
            Case MessBox.MessageButtons.CancelYesNo
                Me.m_clickedBouton = MessBox.MessageResult.Yes
        End Select
        Me.Close()
    End Sub
    ''' <summary>
    ''' This mapping must match the captions set in ConfigureMode, so Cancel, OK, Yes or No by mode.
    ''' Changing a caption there means changing it here and in both key handlers.
    ''' </summary>
    Private Sub PrimaryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrimaryButton.Click
        Select Case Me.m_buttons
            Case MessBox.MessageButtons.CancelOK
                Me.m_clickedBouton = MessBox.MessageResult.Cancel
            Case MessBox.MessageButtons.OK
                Me.m_clickedBouton = MessBox.MessageResult.OK
            Case MessBox.MessageButtons.YesNo
                Me.m_clickedBouton = MessBox.MessageResult.Yes
            Case MessBox.MessageButtons.CancelYesNo
                Me.m_clickedBouton = MessBox.MessageResult.No
        End Select
        Me.Close()
    End Sub
    ''' <summary>
    ''' Secondary is hidden in OK mode but still maps to OK there, giving the same answer as
    ''' Primary.
    ''' </summary>
    Private Sub SecondaryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondaryButton.Click
        Select Case Me.m_buttons
            Case MessBox.MessageButtons.CancelOK
                Me.m_clickedBouton = MessBox.MessageResult.OK
            Case MessBox.MessageButtons.OK
                Me.m_clickedBouton = MessBox.MessageResult.OK
            Case MessBox.MessageButtons.YesNo
                Me.m_clickedBouton = MessBox.MessageResult.No
            Case MessBox.MessageButtons.CancelYesNo
                Me.m_clickedBouton = MessBox.MessageResult.Cancel
        End Select
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter triggers the affirmative button and Escape the cancelling one. OK mode
    ''' has no Escape shortcut.
    ''' </summary>
    Private Sub MsgBox_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Escape gives Cancel in CancelOK, No in YesNo and Cancel in CancelYesNo. Keys other than
        ' Enter and Escape do nothing.
        Select Case Me.m_buttons
            Case MessBox.MessageButtons.CancelOK
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.OK
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.YesNo
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.CancelYesNo
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    TertiaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Repeats the form-level key mapping for keys typed into ResponseBox, so Enter or Escape there
    ''' also ends the dialog. Both handlers must be changed together.
    ''' </summary>
    Private Sub ResponseBox_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ResponseBox.KeyPress
        Select Case Me.m_buttons
            Case MessBox.MessageButtons.CancelOK
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.OK
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.YesNo
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    PrimaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
            Case MessBox.MessageButtons.CancelYesNo
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    TertiaryButton_Click(eventSender, eventArgs)
                End If
                If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
                    SecondaryButton_Click(eventSender, eventArgs)
                End If
        End Select
    End Sub
    Private Sub DoInitialiseResourceText_Fr()
        Me.CancelText = "Annuler"
        Me.OkText = "OK"
        Me.YesText = "Oui"
        Me.NoText = "Non"
    End Sub
    Private Sub DoInitialiseResourceText_En()
        Me.CancelText = "Cancel"
        Me.OkText = "OK"
        Me.YesText = "Yes"
        Me.NoText = "No"
    End Sub

    ''' <summary>
    ''' These are the button captions, filled by the constructor and read by ConfigureMode. A caller
    ''' can overwrite them between construction and ConfigureMode to relabel the dialog.
    ''' </summary>
    Public CancelText As String
    Public OkText As String
    Public YesText As String
    Public NoText As String

End Class
