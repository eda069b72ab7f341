' A dialog that asks whether to import a base, a list or both, collects a name for each, and
' passes the choices back through shared members of MainForm. The constructor and Load fill in
' localized captions and the four-line explanation, while each checkbox handler shows or hides its
' own name field. OK validates the names, then writes the two pending flags, the two pending names
' and a non-empty ImportStatus before closing. Cancel instead sets ImportStatus to an empty
' string, so that value tells a confirmed dialog from a cancelled one.
Partial Public Class ImportForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.BaseCheckBox.Text = GetLocalizedText("ImportBdD")
        Me.ListCheckBox.Text = GetLocalizedText("ImportListe")
        Me.CancelButton.Text = GetLocalizedText("Annuler")
        Me.OkButton.Text = GetLocalizedText("OK")
        Me.BaseNameLabel.Text = GetLocalizedText("NomBase")
        Me.ListNameLabel.Text = GetLocalizedText("NomListe")
        Me.Text = GetLocalizedText("ImportDepuisPPC")
    End Sub

    '--------------------------------------------------------------------------
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' An empty status marks cancellation, and the pending flags and names keep whatever values
        ' they already had.
        MainForm.ImportStatus = ""
        Me.Close()
    End Sub
    '--------------------------------------------------------------------------
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        'on commence par verifier si un nom de liste a ete donne
        If ListCheckBox.Checked = True And Trim(ListNameTextBox.Text) = "" Then
            ' A name is required only when the list box is checked, and Trim makes a name of only
            ' spaces count as empty.
            Dim st As String = GetLocalizedText("DonnezNomListe")
            UtilityHelpers.ShowMessage(st)
            Exit Sub
        End If
        'verifier si un nom de base a ete donne
        If BaseCheckBox.Checked = True Then  'on ne verifi que si import de la base
            If Trim(BaseNameTextBox.Text) = "" Then
                Dim st As String = GetLocalizedText("DonnezNomBase")
                UtilityHelpers.ShowMessage(st)
                Exit Sub
            Else   'verifier que la base existe
                ' The untrimmed base name plus MainForm.DataFileExtension is checked, and a True
                ' result keeps the dialog open with nothing written to MainForm.
                If UtilityHelpers.WarnIfFileExists(Me.BaseNameTextBox.Text & MainForm.DataFileExtension) = True Then Exit Sub
            End If
        End If
        ''si on arrive ici tout est ok
        MainForm.HasPendingListLoad = ListCheckBox.Checked    'vaut TRUE si on importe la liste
        ' Both names are stored even when their box is unchecked, so the flags, not the names, say
        ' what to import.
        MainForm.HasPendingImportFile = Me.BaseCheckBox.Checked
        MainForm.PendingListName = ListNameTextBox.Text
        MainForm.PendingImportBaseName = BaseNameTextBox.Text
        ' The status is set only after every pending value is in place.
        MainForm.ImportStatus = GetLocalizedText("OK")
        Me.Close()
    End Sub
    '--------------------------------------------------------------------------
    Private Sub ImportForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each of the four lines ends with CR LF, so the panel text ends with a line break.
        Dim st As String = GetLocalizedText("Import1") & vbCrLf
        st &= GetLocalizedText("Import2") & vbCrLf
        st &= GetLocalizedText("Import3") & vbCrLf
        st &= GetLocalizedText("Import4") & vbCrLf
        Me.CommentsPanel.Text = st
    End Sub
    Private Sub ListCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListCheckBox.CheckedChanged
        Me.ListNameLabel.Visible = Me.ListCheckBox.Checked
        Me.ListNameTextBox.Visible = Me.ListCheckBox.Checked
    End Sub

    Private Sub BaseCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseCheckBox.CheckedChanged
        Me.BaseNameLabel.Visible = Me.BaseCheckBox.Checked
        Me.BaseNameTextBox.Visible = Me.BaseCheckBox.Checked
    End Sub
End Class
