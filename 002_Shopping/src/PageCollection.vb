Imports System.IO

''' <summary>
''' Pages plus a separate list of labels. The file holds the labels first, then the pages, and
''' nothing links a label to a page.
''' </summary>
Public Class PageCollection
    Inherits System.Collections.CollectionBase

    ' The list of labels
    Public Labels As New ArrayList

    ' Default property
    Default Public Property Item(ByVal index As Integer) As Page
        Get
            ' Throws when index is out of range or the entry is not a Page.
            Return CType(List(index), Page)
        End Get
        Set(ByVal Value As Page)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Linear search returning the first page whose Title equals name, or Nothing when none does.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal name As String) As Page
        Get
            Dim objEnum As IEnumerator
            objEnum = GetEnumerator()
            While objEnum.MoveNext
                Dim objPage As Page
                objPage = CType(objEnum.Current, Page)
                If name = objPage.Title Then
                    Return objPage
                End If
            End While
            Return Nothing
        End Get
    End Property

    ' Empty the collection
    Sub ResetAll()

        ' Firstly reset the labels
        Labels.Clear()

        ' Now clear the List for this
        Clear()

    End Sub

    ' Add a new page
    Function AddPage(ByVal objPage As Page) As Integer
        Return List.Add(objPage)
    End Function

    ' For a given page, find its index
    Function IndexOfPage(ByVal objPage As Page) As Integer
        Return List.IndexOf(objPage)
    End Function

    ' Add a page into the index position (pushing down objects previously in that
    ' position)
    Sub InsertPage(ByVal index As Integer, ByVal objPage As Page)
        List.Insert(index, objPage)
    End Sub

    ' Remove page from the collection
    Sub RemovePage(ByVal objPage As Page)
        List.Remove(objPage)
    End Sub

    ' Is objPage in the collection?
    Function ContainsPage(ByVal objPage As Page) As Boolean
        Return List.Contains(objPage)
    End Function

    ' Do the serialisation/deserialisation 
    Sub Serialize(ByVal objBinary As Object, ByVal boolLoad As Boolean)

        ' Version number of file format
        Dim intVersion As Int32 = 1

        ' If loading from disk then.....
        If boolLoad Then
            Dim objBReader As BinaryReader
            objBReader = CType(objBinary, BinaryReader)

            intVersion = objBReader.ReadInt32

            If intVersion >= 1 Then
                ' First read the labels
                Labels.Clear()

                Dim intLength As Integer
                intLength = objBReader.ReadInt32
                ' A count of zero or below reads no labels.
                For intX As Integer = 0 To intLength - 1
                    Labels.Add(objBReader.ReadString)
                Next

                ' Now read the pages
                Dim intCount As Integer
                intLength = objBReader.ReadInt32
                ' Pages are appended to any already held, so LoadFromFile clears them first.
                For intCount = 0 To intLength - 1
                    ' Each one needs to be individually deserialised
                    Dim objPage As New Page
                    ' Each page reads its own version number and fields from the same reader.
                    objPage.Serialize(objBinary, boolLoad)
                    ' Add it to the list
                    AddPage(objPage)
                Next
            End If

        Else
            ' Else we are saving it to disk 
            Dim objBWriter As BinaryWriter
            ' Assign object to binary writer object
            objBWriter = CType(objBinary, BinaryWriter)
            ' Write Version number
            objBWriter.Write(intVersion)

            ' Write the labels first
            objBWriter.Write(Labels.Count)
            For intX As Integer = 0 To Labels.Count - 1
                ' Labels must hold only strings, since loading reads every entry back with
                ' ReadString.
                objBWriter.Write(Labels.Item(intX))
            Next

            ' Write the number of pages
            objBWriter.Write(Count)

            ' Each one needs to be individually serialised
            Dim objEnum As IEnumerator
            objEnum = GetEnumerator()
            While objEnum.MoveNext
                Dim objPage As Page
                objPage = CType(objEnum.Current, Page)
                ' Serialise
                objPage.Serialize(objBinary, boolLoad)
            End While

        End If

    End Sub


    ' Save the whole collection to a file
    Sub SaveToFile(ByVal strFilename As String)
        ' Save the pages
        Dim objFStream As New FileStream(strFilename, FileMode.Create, FileAccess.ReadWrite)
        ' FileMode.Create replaces any existing file.
        Dim objBinary As New BinaryWriter(objFStream)

        Try
            Serialize(objBinary, False)
            objBinary.Flush()
        Finally
            objBinary.Close()

            objFStream.Close()
        End Try
    End Sub

    ' Load the whole collection from a file
    Sub LoadFromFile(ByVal strFilename As String)
        ' Load the pages
        Dim objFStream As New FileStream(strFilename, FileMode.Open, FileAccess.Read)
        Dim objBinary As New BinaryReader(objFStream)

        ' Empty the collection before reading it in
        Clear()

        ' Clear empties only the pages. Serialize clears Labels itself.
        Try
            Serialize(objBinary, True)
        Finally
            objBinary.Close()

            objFStream.Close()
        End Try
    End Sub

End Class
