Imports MessBox
Partial Public Class DatabaseSelectionForm
Inherits RootForm

    ''' <summary>
    ''' Shared, so the mode outlives one dialog. The constructor resets it to False, so callers must
    ''' set it after New and before showing.
    ''' </summary>
    Public Shared _deleteMode As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        MessageLabel.Text = GetLocalizedText("ChoisissezBdD")
        CancelPanel.Text = GetLocalizedText("Annuler")
        OkPanel.Text = GetLocalizedText("OK")
        Me.Text = GetLocalizedText("OuvrirBdD")
        _deleteMode = False
    End Sub

    Private Sub DatabaseSelectionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialiser le fichier BdD par défaut
        MainForm.NewDatabaseName = ""

        Dim diBdd As New IO.DirectoryInfo(MainForm.AppDirectory)
        Dim fi As IO.FileInfo
        Dim tfi() As IO.FileInfo = diBdd.GetFiles

        For Each fi In tfi
            If fi.Extension = MainForm.DataFileExtension Then
                ' Drops the last four characters, so the listed name matches only when
                ' DataFileExtension is four characters long, dot included; for example
                ' "Courses.lst" shows as "Courses".
                DatabaseList.Items.Add(Mid(fi.Name, 1, Len(fi.Name) - 4))
            End If
        Next fi
    End Sub

    Private Sub OkPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkPanel.Click
        If DatabaseList.SelectedItems.Count = 0 Then
            'Pas de fichier sélectionné
            Dim sMessage As String = GetLocalizedText("AucunFichier")
            UtilityHelpers.ShowMessage(sMessage)
        Else
            If _deleteMode = True Then
                'Supprimer le fichier BdD
                DeleteDatabaseFile(DatabaseList.SelectedItem)
            Else
                'Choisir le BdD
                MainForm.NewDatabaseName = DatabaseList.SelectedItem & MainForm.DataFileExtension
            End If
            ' In delete mode the dialog closes even when the user answered No.
            Me.Close()
        End If
    End Sub

    Private Sub CancelPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelPanel.Click
        'Initialiser le fichier BdD par défaut
        MainForm.NewDatabaseName = ""

        Me.Close()
    End Sub

    Private Sub DatabaseList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DatabaseList.DoubleClick
        ' A double-click beside the names picks nothing.
        If DatabaseList.SelectedItems.Count = 0 Then Exit Sub
        If _deleteMode = True Then
            'Supprimer le fichier BdD
            DeleteDatabaseFile(DatabaseList.SelectedItem)
        Else
            'Choisir le BdD
            MainForm.NewDatabaseName = DatabaseList.SelectedItem & MainForm.DataFileExtension
        End If
        Me.Close()
    End Sub

    Private Sub DeleteDatabaseFile(ByVal sNomFichier As Object)
        ' The default file is protected only when DatabaseFileName holds exactly a backslash, the name
        ' and the extension, not a full path.
        If ("\" & sNomFichier & MainForm.DataFileExtension = MainForm.DatabaseFileName) Then
            'Impossible de supprimer ce fichier BdD
            Dim sMessage As String = GetLocalizedText("ImpossibleSupBdD")
            UtilityHelpers.ShowMessage(sMessage)
        Else
            'Voulez-vous supprimer le fichier BdD ?
            Dim sMessage As String = GetLocalizedText("VoulezSuppFichier")
            Dim Box As New MessBox.MessageDialog
            If Box.Show(sMessage, "", MessBox.MessageButtons.YesNo, MainForm.AppTitle) = MessBox.MessageResult.No Then
                Exit Sub
            End If

            'Supprimer le fichier BdD
            Dim diBdd As New IO.DirectoryInfo(MainForm.AppDirectory)
            Dim fi As IO.FileInfo
            Dim tfi() As IO.FileInfo = diBdd.GetFiles
            Dim sEntree As String = sNomFichier & MainForm.DataFileExtension

            For Each fi In tfi
                If fi.Name = sEntree Then
                    fi.Delete()
                End If
            Next fi
        End If
    End Sub
End Class
