''' <summary>
''' About dialog that copies the application title, release date, support email and website from
''' shared MainForm values into its labels each time it loads. Clicking the site label, email label,
''' logo or a panel hands an address to the system shell, and OK closes the window.
''' </summary>
Public Class AboutForm
    Inherits RootForm


    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _btOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the labels' resource texts on every load.
    ''' </summary>
    Private Sub fAboutBradeVo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _lNomAppli2.Text = MainForm.AppTitle
        _lDateAppli.Text = MainForm.ReleaseDate
        _lEmail.Text = MainForm.SupportEmail
        _lSite.Text = "http://" + MainForm.WebsiteUrl
    End Sub

 
    Private Sub lSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lSite.Click
        System.Diagnostics.Process.Start(_lSite.Text)
    End Sub

    Private Sub lEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lEmail.Click
        ' Any failure to start a mail handler is swallowed, so the window stays open without a
        ' message.
        Try
            ' The "mailto:" scheme makes the shell open a new message addressed to the label's
            ' text.
            System.Diagnostics.Process.Start("mailto:" & _lEmail.Text)
        Catch

        End Try
    End Sub

    Private Sub pbBradeVo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pbBradeVo.Click
        Try
            System.Diagnostics.Process.Start("http://www.appmaker.example")
        Catch

        End Try
    End Sub

    Private Sub Panel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click
        ' Opens the same fixed address as the logo click, so the whole panel acts as a link.
        Try
            System.Diagnostics.Process.Start("http://www.appmaker.example")
        Catch

        End Try
    End Sub
End Class
