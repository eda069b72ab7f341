''' <summary>
''' Renames a database: the databases of the application folder are listed, a new name is typed
''' and OK renames the file. The current database stays current under its new name.
''' </summary>
Public Class DatabaseEditForm
    Inherits RootForm

    ''' <summary>
    ''' The PanelEx panels below act as buttons through their Click handlers.
    ''' </summary>
    Friend WithEvents ContentPanel As New DevComponents.DotNetBar.PanelEx
    Friend WithEvents MessageLabel As New Label
    Friend WithEvents DatabaseList As New ListBox
    Friend WithEvents NewNameBox As New TextBox
    Friend WithEvents CancelPanel As New DevComponents.DotNetBar.PanelEx
    Friend WithEvents OkPanel As New DevComponents.DotNetBar.PanelEx

    Public Sub New()
        MyBase.New()
        ContentPanel.Dock = DockStyle.Fill
        ContentPanel.Style.BackColor1.Color = Color.AliceBlue
        ContentPanel.Style.BackColor2.Color = Color.LightSteelBlue
        ContentPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        ContentPanel.Style.GradientAngle = 90
        MessageLabel.SetBounds(8, 8, 280, 23)
        MessageLabel.BackColor = Color.Transparent
        MessageLabel.Text = GetLocalizedText("ChoisissezBdD")
        DatabaseList.SetBounds(8, 32, 272, 69)
        NewNameBox.SetBounds(8, 108, 272, 20)
        ' SetButton puts both panels on the same line at y 140, Cancel at x 96 and OK at x 192.
        SetButton(CancelPanel, 96, GetLocalizedText("Annuler"))
        SetButton(OkPanel, 192, GetLocalizedText("OK"))
        ContentPanel.Controls.AddRange(New Control() {MessageLabel, DatabaseList, NewNameBox, CancelPanel, OkPanel})
        Controls.Add(ContentPanel)
        ClientSize = New Size(290, 176)
        ' With no control box, Cancel and OK are the only ways the form closes.
        ControlBox = False
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = GetLocalizedText("EditerBdD")
    End Sub

    ''' <summary>
    ''' Each panel gets a gradient in three styles, normal, mouse-over and mouse-down, so it looks
    ''' and reacts like a button.
    ''' </summary>
    Private Sub SetButton(ByVal button As DevComponents.DotNetBar.PanelEx, ByVal left As Integer, ByVal caption As String)
        button.SetBounds(left, 140, 88, 24)
        button.Text = caption
        button.Style.Alignment = StringAlignment.Center
        button.Style.BackColor1.Color = Color.AliceBlue
        button.Style.BackColor2.Color = Color.LightSteelBlue
        button.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        button.Style.ForeColor.Color = Color.Black
        button.Style.GradientAngle = 90
        button.StyleMouseOver.BackColor1.Color = Color.SteelBlue
        button.StyleMouseOver.BackColor2.Color = Color.LightSteelBlue
        button.StyleMouseOver.ForeColor.Color = Color.White
        button.StyleMouseDown.BackColor1.Color = Color.Orange
        button.StyleMouseDown.BackColor2.Color = Color.Moccasin
        button.StyleMouseDown.ForeColor.Color = Color.White
    End Sub

    Private Sub DatabaseEditForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each fi As IO.FileInfo In New IO.DirectoryInfo(MainForm.AppDirectory).GetFiles
            ' The last four characters are cut whatever the extension is, so with a four-character
            ' extension such as .xyz, "Home.xyz" is listed as "Home".
            If fi.Extension = MainForm.DataFileExtension Then DatabaseList.Items.Add(Mid(fi.Name, 1, Len(fi.Name) - 4))
        Next
    End Sub

    Private Sub DatabaseList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DatabaseList.SelectedIndexChanged
        ' Picking a database copies its name into the box as the starting point for the new name.
        NewNameBox.Text = DatabaseList.SelectedItem
    End Sub

    Private Sub OkPanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkPanel.Click
        Dim newName As String = Trim(NewNameBox.Text)
        If DatabaseList.SelectedItems.Count = 0 Then
            UtilityHelpers.ShowMessage(GetLocalizedText("AucunFichier"))
            Exit Sub
        End If
        If newName = "" Then
            UtilityHelpers.ShowMessage(GetLocalizedText("VousDevezNomFich"))
            Exit Sub
        End If
        ' The doubled quote in the literal stands for one quote character, so names containing it
        ' or any of the other listed characters are refused.
        If newName.IndexOfAny("\/*?""<>|".ToCharArray()) >= 0 Then
            UtilityHelpers.ShowMessage(GetLocalizedText("NomInvalide"))
            Exit Sub
        End If
        ' A True return from WarnIfFileExists stops the rename.
        If UtilityHelpers.WarnIfFileExists(newName & MainForm.DataFileExtension) Then Exit Sub

        ' The old name is built with a leading backslash, the same shape as DatabaseFileName, so
        ' the comparison below can tell whether the current database was renamed.
        Dim oldFolder As String = "\" & DatabaseList.SelectedItem & MainForm.DataFileExtension
        IO.File.Move(MainForm.AppDirectory & oldFolder, MainForm.AppDirectory & "\" & newName & MainForm.DataFileExtension)
        ' Only a rename of the current database changes the path fields, and they are set before
        ' ShowTitle runs so the bar's title shows the new name.
        If oldFolder = MainForm.DatabaseFileName Then
            MainForm.DatabaseFileName = "\" & newName & MainForm.DataFileExtension
            MainForm.DatabasePath = MainForm.AppDirectory & MainForm.DatabaseFileName
            ConfigFile.Save(MainForm.AppDirectory + MainForm.SettingsFileName)
            MainForm.ArticlesView.ShowTitle()
        End If
        Close()
    End Sub

    Private Sub CancelPanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelPanel.Click
        Close()
    End Sub
End Class
