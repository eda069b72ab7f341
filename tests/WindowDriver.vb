Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Answers the windows a test opens, as a user would, from a timer that runs inside every message loop.</summary>
Public Module WindowDriver
    Private ReadOnly Seen As New List(Of Form)
    Private ReadOnly Running As New List(Of Timer)

    ''' <summary>Drops the steps that earlier tests left unanswered.</summary>
    Public Sub StopAll()
        Running.ForEach(Sub(t) t.Stop())
        Running.Clear()
    End Sub

    ''' <summary>A step: the action to run on the next newly shown window whose type is named windowType.</summary>
    Public Function Upon(ByVal windowType As String, ByVal action As Action(Of Form)) As Tuple(Of String, Action(Of Form))
        Return Tuple.Create(windowType, action)
    End Function

    ''' <summary>Runs each action in turn on the next newly shown window of windowType.</summary>
    Public Sub Answer(ByVal windowType As String, ByVal ParamArray actions() As Action(Of Form))
        Steps(actions.Select(Function(a) Upon(windowType, a)).ToArray())
    End Sub

    ''' <summary>Runs the steps in order; after 30 s any modal window still open is closed, so a test fails instead of hanging.</summary>
    Public Sub Steps(ByVal ParamArray script() As Tuple(Of String, Action(Of Form)))
        Dim index As Integer = 0
        Dim deadline As Date = Now.AddSeconds(30)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub(sender, e)
                                   If Now > deadline Then
                                       timer.Stop()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If Not {"MainForm", "ListWindow"}.Contains(f.GetType().Name) Then
                                               Console.Error.WriteLine("Closing unanswered " & f.GetType().FullName & ": " & f.Text)
                                               f.Close()
                                           End If
                                       Next
                                       Return
                                   End If
                                   For Each f As Form In Application.OpenForms
                                       If (f.GetType().Name = script(index).Item1 OrElse f.GetType().FullName = script(index).Item1) AndAlso f.Visible AndAlso Not Seen.Contains(f) Then
                                           Seen.Add(f)
                                           ' A dialog whose window is hidden and shown again (the file dialogs) counts as new.
                                           Dim shown As Form = f
                                           AddHandler f.VisibleChanged, Sub() If Not shown.Visible Then Seen.Remove(shown)
                                           Dim act As Action(Of Form) = script(index).Item2
                                           index += 1
                                           If index = script.Length Then timer.Stop()
                                           ' Run after the tick, so a window the action opens has a live timer to answer it.
                                           f.BeginInvoke(New Action(Sub()
                                                                            Try
                                                                                act(shown)
                                                                            Catch ex As Exception
                                                                                Console.Error.WriteLine("Step on " & shown.GetType().Name & " failed: " & ex.ToString())
                                                                            End Try
                                                                        End Sub))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Running.Add(timer)
        timer.Start()
    End Sub

    Public Function Find(ByVal window As Control, ByVal name As String) As Control
        Return window.Controls.Find(name, True)(0)
    End Function

    Public Sub Click(ByVal window As Control, ByVal name As String)
        Raise(Find(window, name), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks a button of the forms, PanelEx ones included.</summary>
    Public Sub Press(ByVal button As Control)
        Raise(button, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Press(ByVal target As Control, ByVal key As Char)
        Raise(target, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Answers Yes to a question of Windows Forms' own message box, such as the save dialog's overwrite question.</summary>
    Public Function Confirm() As Tuple(Of String, Action(Of Form))
        Return Upon("System.Windows.Forms.MessageBox+MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
    End Function

    ''' <summary>Types an answer into a MessBox input dialog and presses its OK (or Cancel) button.</summary>
    Public Function Reply(ByVal text As String, Optional ByVal ok As Boolean = True) As Action(Of Form)
        Return Sub(f)
                   Find(f, "txtReponse").Text = text
                   Click(f, If(ok, "bt3", "bt2"))
               End Sub
    End Function

    ''' <summary>Reads a MessBox dialog's message into a list, then presses its first button.</summary>
    Public Function Note(ByVal messages As List(Of String), Optional ByVal button As String = "bt2") As Action(Of Form)
        Return Sub(f)
                   messages.Add(Find(f, "Msg").Text)
                   Click(f, button)
               End Sub
    End Function

    ''' <summary>Types a path into a file dialog and presses Open or Save, or Cancel when path is Nothing.</summary>
    Public Function PickFile(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   Dim controls = f.Controls.Cast(Of Control)()
                   If path Is Nothing Then
                       controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                   Else
                       controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = path
                       controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                   End If
               End Sub
    End Function

    ''' <summary>Chooses a colour in a colour dialog (its sample panel holds the choice) and presses OK.</summary>
    Public Function PickColor(ByVal choice As Color) As Action(Of Form)
        Return Sub(f)
                   f.Controls.Cast(Of Control)().Single(Function(c) c.GetType() Is GetType(Panel)).BackColor = choice
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function
End Module
