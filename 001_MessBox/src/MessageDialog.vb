''' <summary>
''' Shows a modal MessageBoxForm and returns the button the user clicked. Each Show overload builds
''' a new form, sets its caption from NomAppli and its message label, passes the button set and
''' text-box settings to ConfigureMode, blocks in ShowDialog, then disposes the form and returns
''' ClickedBouton. Only the first overload hands typed text back, through the ByRef Resultat.
''' </summary>
Public Class MessageDialog
    Friend ReservedValue As Integer
    '==============================================================================
    Public Overloads Function Show(ByVal Message As String, _
            ByVal TextStatus As String, _
            ByRef Resultat As String, _
            ByVal TextBoxON As Boolean, _
            ByVal TextBoxText As String, _
            ByVal JCBouton As MessageButtons, _
            ByVal NomAppli As String) As MessageResult

        Dim Box As New MessageBoxForm
        Box.Text = NomAppli
        Box.MessageLabel.Text = Message
        Box.StatusPanel.Text = TextStatus
        Box.ConfigureMode(JCBouton, TextBoxON, TextBoxText)
        Box.ShowDialog()

        ' Resultat is read before Dispose, so the text is taken while the form's controls still
        ' exist.
        Resultat = Box.ResponseBox.Text
        Box.Dispose()

        Return Box.ClickedBouton
    End Function
    '==============================================================================
    Public Overloads Function Show(ByVal Message As String, _
            ByVal TextStatus As String, _
            ByVal JCBouton As MessageButtons, _
            ByVal NomAppli As String) _
        As MessageResult


        Dim Box As New MessageBoxForm
        Box.Text = NomAppli
        Box.MessageLabel.Text = Message
        Box.StatusPanel.Text = TextStatus
        Box.ConfigureMode(JCBouton, False, "")
        Box.ShowDialog()
        Box.Dispose()
        Return Box.ClickedBouton
    End Function
    '----
    Public Overloads Function Show(ByVal Message As String, _
            ByVal NomAppli As String) _
        As MessageResult

        Dim Box As New MessageBoxForm
        Box.Text = NomAppli
        Box.MessageLabel.Text = Message
        ' The status panel is left unset here, and the button set is fixed to OK.
        Box.ConfigureMode(MessageButtons.OK, False, "")
        Box.ShowDialog()
        Box.Dispose()
        Return Box.ClickedBouton
    End Function
End Class
