Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Answers the modal windows a test opens, as a user would, from the message loop.</summary>
Public Module WindowDriver
    ''' <summary>Runs each action in turn on the next newly shown window whose type is named windowType.</summary>
    Public Sub Answer(ByVal windowType As String, ByVal ParamArray actions() As Action(Of Form))
        Dim seen As New List(Of Form)
        Dim index As Integer = 0
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      For Each f As Form In Application.OpenForms
                          If f.GetType().Name = windowType AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                              seen.Add(f)
                              Dim act As Action(Of Form) = actions(index)
                              index += 1
                              If index = actions.Length Then RemoveHandler Application.Idle, handler
                              act(f)
                              Exit For
                          End If
                      Next
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Public Function Find(ByVal window As Control, ByVal name As String) As Control
        Return window.Controls.Find(name, True)(0)
    End Function

    Public Sub Click(ByVal window As Control, ByVal name As String)
        Raise(Find(window, name), "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Press(ByVal target As Control, ByVal key As Char)
        Raise(target, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub
End Module
