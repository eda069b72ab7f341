''' <summary>
''' Button sets offered by the dialog, and the results a click returns.
''' </summary>
Public Enum MessageButtons As Integer
    YesNo = 0
    OK = 1
    CancelOK = 2
    CancelYesNo = 3
End Enum

Public Enum MessageResult
    None = 0
    OK = 1
    Cancel = 2
    Yes = 3
    No = 4
End Enum
