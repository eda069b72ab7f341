Public Class Program

    Private Shared ctxt As ApplicationContext
    Private Shared startForm As SplashScreen
    Private Shared mainWindow As MainForm

    <STAThread()> _
    Public Shared Sub Main()

        startForm = New SplashScreen()
        mainWindow = New MainForm()


        ' create the application context
        ctxt = New ApplicationContext()

        ' finish the start-up once the application goes idle
        AddHandler Application.Idle, AddressOf OnIdle

        ' show the splash screen and pass the context to Run()
        startForm.Show()
        ' The context starts without a MainForm, so the loop keeps running with only the splash
        ' open until OnIdle assigns one.
        Application.Run(ctxt)

    End Sub

    ' When the application is about to go into an idle state
    Public Shared Sub OnIdle(ByVal sender As Object, ByVal e As System.EventArgs)

        ' if MainForm has not been set yet, 
        ' (ie, the ApplicationContext is still alive)
        If ctxt.MainForm Is Nothing Then

            ' remove the idle-time handler
            RemoveHandler Application.Idle, AddressOf OnIdle

            ' and initialise the MainForm that will be shown
            mainWindow.InitializeApplication()

            ' set the application's MainForm
            ctxt.MainForm = mainWindow
            ' From here on, closing the main window ends Application.Run.
            ctxt.MainForm.Show()

            ' The splash closes only after the main window is showing.
            startForm.Close()
            startForm = Nothing

        End If


    End Sub

End Class
