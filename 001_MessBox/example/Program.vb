''' <summary>Opens each of the library's dialogs once and prints what came back.</summary>
Module Program
    Sub Main()
        Dim dialog As New MessageDialog
        Dim answer As String = ""
        ' Of the three Show overloads used here, only this one takes an answer string, and that
        ' string is printed after the call next to the result.
        Dim result As MessageResult = dialog.Show("Name of the new list?", "Example", answer, True, "My list", MessageButtons.CancelOK, "MessBox example")
        Console.WriteLine("Input dialog: " & result.ToString() & ", answer '" & answer & "'")
        result = dialog.Show("Save the changes?", "Example", MessageButtons.CancelYesNo, "MessBox example")
        Console.WriteLine("Buttons dialog: " & result.ToString())
        ' This is the shortest overload, with only a message and a title.
        result = dialog.Show("Done.", "MessBox example")
        Console.WriteLine("OK dialog: " & result.ToString())
    End Sub
End Module
