''' <summary>
''' Lets the user register the program with a name, first name and key, storing them on MainForm and
''' showing the registration status. On load, the fields are filled from MainForm's saved license
''' parts, and CleOuiNon switches the layout between the licensed and unlicensed states. The OK
''' handler reuses CleOuiNon after a successful check. BTEnable is consulted once the key text
''' reaches 25 trimmed characters. A valid key is kept by saving the settings file, and two link
''' labels open web pages.
''' </summary>
Public Class RegisterForm
    Public _registrationCode As String
    ''' <summary>
    ''' Holds the text last built by CleOuiNon and shown in MessagePanel.
    ''' </summary>
    Public _statusMessage As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent so that the labels and buttons already exist.
        Me.KeyLabel.Text = GetLocalizedText("Cle:")
        Me.NameLabel.Text = GetLocalizedText("Nom:")
        Me.FirstNameLabel.Text = GetLocalizedText("Prenom:")
        Me.CancelButton.Text = GetLocalizedText("Annuler")
        Me.OkButton.Text = GetLocalizedText("OK")
    End Sub

    Private Sub fRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The name box is paired with LicenseKeyPart2 and the first-name box with LicenseKeyPart1,
        ' the same pairing the OK handler writes back.
        Me.NameTextBox.Text = MainForm.LicenseKeyPart2
        Me.FirstNameTextBox.Text = MainForm.LicenseKeyPart1
        CleOuiNon(MainForm.IsLicensed)
    End Sub
    ''' <summary>
    ''' True hides the order link and relabels Cancel, but leaves the key field as it is. False
    ''' shows the key entry and unlocks both name boxes.
    ''' </summary>
    Private Sub CleOuiNon(ByVal x As Boolean)
        If x = True Then
            _statusMessage = GetLocalizedText("LogicielEnregistre")
            Me.YaskifoLink.Visible = False
            Me.CancelButton.Text = GetLocalizedText("Quitter")
        Else
            Me.KeyLabel.Visible = True
            Me.KeyTextBox.Visible = True
            Me.NameTextBox.Enabled = True
            Me.FirstNameTextBox.Enabled = True
            _statusMessage = GetLocalizedText("Regitred1")
            ' The first three texts are separated by blank lines, and the last two by single line
            ' breaks.
            _statusMessage = _statusMessage & vbCrLf & vbCrLf & GetLocalizedText("Regitred2")
            _statusMessage = _statusMessage & vbCrLf & vbCrLf & GetLocalizedText("Regitred3")
            _statusMessage = _statusMessage & vbCrLf & GetLocalizedText("Regitred4")
            _statusMessage = _statusMessage & vbCrLf & GetLocalizedText("Regitred5")
            Me.YaskifoLink.Visible = True
        End If
        Me.MessagePanel.Text = _statusMessage
    End Sub
    Private Sub BtOkEnreg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        'maj de la license
        MainForm.LicenseKeyPart2 = Trim(Me.NameTextBox.Text)
        MainForm.LicenseKeyPart1 = Trim(Me.FirstNameTextBox.Text)
        ' LicenseId joins first name then name with no separator, so "Ann" and "Lee" give
        ' "AnnLee".
        MainForm.LicenseId = Trim(Me.FirstNameTextBox.Text) & Trim(Me.NameTextBox.Text)
        MainForm.LicenseKey = Trim(Me.KeyTextBox.Text)
        ' VB's And does not short-circuit, so both checks always run, and IsLicensed is True only
        ' when both are True.
        MainForm.IsLicensed = KeyValidator.LicenseValid And KeyValidator.CheckCodeValid
        Dim msg As String
        If MainForm.IsLicensed = False Then
            msg = GetLocalizedText("CleIncorrecte")
            UtilityHelpers.ShowMessage(msg)
        Else
            msg = GetLocalizedText("RegistredA")
            msg = msg & vbCrLf & vbCrLf & GetLocalizedText("RegistredB")
            msg = msg & vbCrLf & GetLocalizedText("RegistredC")
            UtilityHelpers.ShowMessage(msg)
            ' The True branch does not hide the key entry, so the lines below lock the key and
            ' name fields themselves.
            CleOuiNon(MainForm.IsLicensed)
            ' The path is plain concatenation, so AppDirectory must already end with a separator.
            ConfigFile.Save(MainForm.AppDirectory + MainForm.SettingsFileName)
            Me.KeyLabel.Visible = False
            Me.KeyTextBox.Visible = False
            Me.NameTextBox.Enabled = False
            Me.FirstNameTextBox.Enabled = False
            UtilityHelpers.SetPanelEnabled(Me.OkButton, False)
        End If
    End Sub
    Private Sub BtAnnulEnreg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
    Private Sub TxtCle1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyTextBox.TextChanged
        ' Only an exact trimmed length of 25 reacts; any other length leaves the OK button
        ' unchanged.
        If Len(Trim(Me.KeyTextBox.Text)) = 25 Then
            Me.OkButton.Focus()
            BTEnable()
        End If
    End Sub
    Private Sub BTEnable()
        Dim v As Integer = 0
        ' The name boxes are measured untrimmed, so spaces alone count as filled, unlike the key.
        If Len(Me.NameTextBox.Text) > 0 Then v = v + 1
        If Len(Me.FirstNameTextBox.Text) > 0 Then v = v + 1
        If Len(Trim(Me.KeyTextBox.Text)) = 25 Then v = v + 1
        If v = 3 Then
            UtilityHelpers.SetPanelEnabled(Me.OkButton, True)
        Else
            UtilityHelpers.SetPanelEnabled(Me.OkButton, False)
        End If
    End Sub
    Private Sub llBradeVo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BradeVoLink.Click
        ' Any failure to launch is swallowed, so the user gets no message.
        Try
            System.Diagnostics.Process.Start("http://www.vendor-site.example")
        Catch
        End Try
    End Sub
    Private Sub llYaskifo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YaskifoLink.Click
        Try
            System.Diagnostics.Process.Start("https://www.yaskifo.com/order.asp?VENDOR=YOUR_VENDOR_ID")
        Catch
        End Try
    End Sub
End Class
