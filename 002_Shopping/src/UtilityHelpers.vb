Imports System.Globalization

''' <summary>
''' Messages, panel states, number formats and collection clearing shared by the forms.
''' </summary>
Module UtilityHelpers

    ''' <summary>Shows msg in an OK dialog titled with the application title.</summary>
    Public Sub ShowMessage(ByVal msg As String)
        Dim Box As New MessBox.MessageDialog
        Box.Show(msg, MainForm.AppTitle)
    End Sub

    Public Sub SetPanelEnabled(ByVal panel As DevComponents.DotNetBar.PanelEx, ByVal enabled As Boolean)
        panel.Enabled = enabled
    End Sub

    ''' <summary>Reads a number written with "." or "," as decimal separator, whatever the culture; blank reads as 0.</summary>
    Public Function ParseDecimal(ByVal text As String) As Double
        If Trim(text) = "" Then Return 0
        Return Double.Parse(Trim(text).Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The form the data files hold numbers in: "." as decimal separator.</summary>
    Public Function NormalizeDecimalSeparator(ByVal text As String) As String
        Return text.Replace(",", ".")
    End Function

    ''' <summary>True, after telling the user, when fileName already stands in the application folder.</summary>
    Public Function WarnIfFileExists(ByVal fileName As String) As Boolean
        If IO.File.Exists(MainForm.AppDirectory & "\" & fileName) Then
            ShowMessage(MainForm.FileAlreadyOpenText)
            Return True
        End If
        Return False
    End Function

    Public Sub ClearCollection(ByVal items As Collection)
        items.Clear()
    End Sub
End Module

''' <summary>Selection and lookup helpers for ListView controls.</summary>
Module ListViewHelper
    Public Sub ClearListSelection(ByVal list As ListView)
        list.SelectedItems.Clear()
    End Sub

    ''' <summary>Compares without case, as the Collection keys the lists mirror do.</summary>
    Public Function ContainsItemText(ByVal list As ListView, ByVal text As String) As Boolean
        For Each item As ListViewItem In list.Items
            If StrComp(item.Text, text, CompareMethod.Text) = 0 Then Return True
        Next
        Return False
    End Function
End Module

''' <summary>Sorts ListView rows by the text of one column.</summary>
Public Class ListViewColumnComparer
    Implements IComparer

    Private ReadOnly m_column As Integer

    Public Sub New(ByVal column As Integer)
        m_column = column
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Return String.Compare(CType(x, ListViewItem).SubItems(m_column).Text, CType(y, ListViewItem).SubItems(m_column).Text, StringComparison.CurrentCultureIgnoreCase)
    End Function
End Class
