Imports Shopping.MainForm, System.IO, System.Xml
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports MessBox.MessBox
Imports Shopping.RootForm


''' <summary>
''' Splash form that, on load, shows one of four logo picture boxes based on the shared RootForm
''' shop and language codes, then fills its labels from MainForm's shared title, release date,
''' support email and website values.
''' </summary>
Public Class SplashScreen
    Inherits RootForm
    ''' <summary>
    ''' The base RootForm constructor runs before InitializeComponent, so the designer controls are
    ''' built on an already-initialized base form.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub 'New

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any ShopCode other than "S" shows a checking logo, and any LanguageCode other than "fr"
        ' shows the English one.
        If RootForm.ShopCode = "S" Then
            If RootForm.LanguageCode = "fr" Then
                ShoppingFrPictureBox.Visible = True
            Else
                ShoppingEnPictureBox.Visible = True
            End If
        ElseIf RootForm.LanguageCode = "fr" Then
            CheckingFrPictureBox.Visible = True
        Else
            CheckingEnPictureBox.Visible = True
        End If
        ' These MainForm values are read when the form loads, so they must be set before the
        ' splash is shown.
        NameLabel.Text = MainForm.AppTitle
        DateLabel.Text = MainForm.ReleaseDate
        EmailLabel.Text = MainForm.SupportEmail
        SiteLabel.Text = "http://" & MainForm.WebsiteUrl
    End Sub
End Class
