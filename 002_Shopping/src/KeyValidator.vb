''' <summary>
''' Install ids and the registration key check. A key has 25 characters, letters and digits; its
''' last five are a check computed from its first twenty, the registered name (MainForm.LicenseId)
''' and the edition (MainForm.EditionCode).
''' </summary>
Module KeyValidator
    Private Const KeyLength As Integer = 25
    Private Const CheckLength As Integer = 5
    Private Const Digits As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

    ''' <summary>A new install id from the current date and time.</summary>
    Public Function BuildTimestamp() As String
        Return Format(Now, "yyyyMMddHHmmss")
    End Function

    ''' <summary>A name is registered and the key has the key's length and characters.</summary>
    Public Function LicenseValid() As Boolean
        Dim key As String = UCase(Trim(MainForm.LicenseKey))
        If Trim(MainForm.LicenseId) = "" Or Len(key) <> KeyLength Then Return False
        For Each c As Char In key
            If InStr(Digits, c) = 0 Then Return False
        Next
        Return True
    End Function

    ''' <summary>The key's last five characters match the check of its body, the name and the edition.</summary>
    Public Function CheckCodeValid() As Boolean
        Dim key As String = UCase(Trim(MainForm.LicenseKey))
        If Len(key) <> KeyLength Then Return False
        Return Right(key, CheckLength) = CheckCode(Left(key, KeyLength - CheckLength) & UCase(Trim(MainForm.LicenseId)) & MainForm.EditionCode)
    End Function

    Private Function CheckCode(ByVal source As String) As String
        Dim hash As Long = 7
        For Each c As Char In source
            hash = (hash * 31 + AscW(c)) Mod 60466176 ' 36 ^ 5
        Next
        Dim code As String = ""
        For i As Integer = 1 To CheckLength
            code = Mid(Digits, CInt(hash Mod 36) + 1, 1) & code
            hash \= 36
        Next
        Return code
    End Function
End Module
