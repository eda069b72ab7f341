Imports System.IO

''' <summary>
''' One catalogue page. Serialize reads fields in exactly the order it writes them: version, title,
''' header table, scale, cell table, picture flag and bytes, notes. Title and every table and note
''' entry must be non-Nothing before saving, since BinaryWriter.Write(String) rejects Nothing.
''' </summary>
Public Class Page
    ' Title of the page
    Public Title As String
    ' Header table
    Public Headers(1, 0) As String
    ' Scale of the page
    Public Scale As Single = 4
    ' Cell table
    Public Cells(4, 0) As String
    ' Thumbnail picture of the page
    Public Thumbnail As Image
    ' Notes of the page
    Public Notes(0) As String

    ' Serialise to or deserialise from a stream
    Sub Serialize(ByVal objBinary As Object, ByVal boolLoad As Boolean)
        ' Version number of file format
        Dim intVersion As Int32 = 1

        ' If we are loading it from disk then read the contents of the stream 
        ' and deserialise the various variables 
        If boolLoad Then
            ' Read the version number (will always be 1 for now as 
            ' no other versions exist)
            Dim objBReader As BinaryReader
            objBReader = CType(objBinary, BinaryReader)

            ' Any version of 1 or above is read with the version 1 layout. A lower one reads
            ' nothing more and leaves the page as it was.
            intVersion = objBReader.ReadInt32

            If intVersion >= 1 Then
                ' Read title
                Title = objBReader.ReadString

                ' Read header table
                Dim intXUpper As Integer
                Dim intYUpper As Integer
                ' Sizes are element counts, not upper bounds. A 2 by 1 table is stored as 2, 1 and
                ' rebuilt as Headers(1, 0).
                intXUpper = objBReader.ReadInt32
                intYUpper = objBReader.ReadInt32
                ' Checked before the ReDim so a corrupt size cannot allocate a huge array.
                CheckTableSize(objBReader, intXUpper, intYUpper)
                ReDim Headers(intXUpper - 1, intYUpper - 1)
                ' X outer, Y inner, matching the save loop.
                For intX As Integer = 0 To intXUpper - 1
                    For intY As Integer = 0 To intYUpper - 1
                        Headers(intX, intY) = objBReader.ReadString
                    Next
                Next

                ' Read scale
                Scale = objBReader.ReadSingle

                ' Read cell table
                intXUpper = objBReader.ReadInt32
                intYUpper = objBReader.ReadInt32
                CheckTableSize(objBReader, intXUpper, intYUpper)
                ReDim Cells(intXUpper - 1, intYUpper - 1)
                For intX As Integer = 0 To intXUpper - 1
                    For intY As Integer = 0 To intYUpper - 1
                        Cells(intX, intY) = objBReader.ReadString
                    Next
                Next

                ' Read picture if exists
                Dim boolExists As Boolean
                boolExists = objBReader.ReadBoolean
                If boolExists Then
                    ' First read size of byte array to be read in
                    Dim int64Size As Int64
                    int64Size = objBReader.ReadInt64
                    CheckCount(objBReader, int64Size)
                    ' Arrays and ReadBytes take an Integer count, so sizes past Int32.MaxValue are
                    ' refused even when the stream holds that much.
                    If int64Size > Int32.MaxValue Then
                        Throw New InvalidDataException("Picture size in file is out of range.")
                    End If

                    ' It exists in the file so read it in
                    Dim byteArray() As Byte
                    ReDim byteArray(int64Size - 1)
                    ' ReadBytes returns fewer bytes only at end of stream, which CheckCount rules
                    ' out for seekable streams.
                    byteArray = objBReader.ReadBytes(int64Size)

                    ' Create a memoryStream from the array of bytes
                    Dim objMemStream As New MemoryStream(int64Size)
                    ' Writing leaves the position at the end, so it is moved back to 0 before
                    ' decoding. The stream is left open because an image from Image.FromStream
                    ' needs it for as long as the image is used.
                    objMemStream.Write(byteArray, 0, int64Size)

                    ' Move pos of stream to start
                    objMemStream.Seek(0, 0)

                    ' Turn stream into picture
                    Thumbnail = Image.FromStream(objMemStream)
                End If

                ' Read notes
                Dim intLowerH As Integer
                intLowerH = objBReader.ReadInt32
                CheckCount(objBReader, intLowerH)
                ReDim Notes(intLowerH - 1)
                For intX As Integer = 0 To intLowerH - 1
                    Notes(intX) = objBReader.ReadString
                Next
            End If
        Else
            ' Else we are saving it to disk 
            Dim objBWriter As BinaryWriter
            ' Assign object to binary writer object
            objBWriter = CType(objBinary, BinaryWriter)

            ' Write Version number
            objBWriter.Write(intVersion)

            ' Write title
            objBWriter.Write(Title)

            ' Write header table
            Dim intXUpper As Integer
            Dim intYUpper As Integer
            intXUpper = Headers.GetLength(0)
            intYUpper = Headers.GetLength(1)
            objBWriter.Write(intXUpper)
            objBWriter.Write(intYUpper)
            For intX As Integer = 0 To intXUpper - 1
                For intY As Integer = 0 To intYUpper - 1
                    objBWriter.Write(Headers(intX, intY))
                Next
            Next

            ' Write scale
            objBWriter.Write(Scale)

            ' Write cell table
            intXUpper = Cells.GetLength(0)
            intYUpper = Cells.GetLength(1)
            objBWriter.Write(intXUpper)
            objBWriter.Write(intYUpper)
            For intX As Integer = 0 To intXUpper - 1
                For intY As Integer = 0 To intYUpper - 1
                    objBWriter.Write(Cells(intX, intY))
                Next
            Next

            ' Write picture if it exists
            If Thumbnail Is Nothing Then
                ' False - picture doesn't exist
                objBWriter.Write(False)
            Else
                ' True - picture exists
                objBWriter.Write(True)

                Dim objMemStream As New MemoryStream()

                ' Always re-encoded as JPEG, so each save is lossy whatever format the thumbnail
                ' came from.
                Thumbnail.Save(objMemStream, Imaging.ImageFormat.Jpeg)

                objMemStream.Flush()

                ' Firstly write the length of the array of bytes to the stream
                Dim int64Length As Int64
                int64Length = objMemStream.Length
                objBWriter.Write(int64Length)

                ' Now write an array of size length with bytes in
                ' First create the array
                Dim aByte() As Byte
                ReDim aByte(int64Length - 1)

                ' Set pos to 0
                objMemStream.Seek(0, 0)

                ' Read bytes into array
                objMemStream.Read(aByte, 0, int64Length)

                ' Now write array to stream
                objBWriter.Write(aByte, 0, int64Length)

                objMemStream.Close()

            End If

            ' Write notes
            Dim intUpperH As Integer
            intUpperH = Notes.GetLength(0)
            objBWriter.Write(intUpperH)
            For intX As Integer = 0 To intUpperH - 1
                objBWriter.Write(Notes(intX))
            Next

        End If
    End Sub

    ' Make sure a count read from the stream is not negative and does not
    ' exceed the data left in the stream
    Private Shared Sub CheckCount(ByVal objBReader As BinaryReader, ByVal int64Count As Int64)
        ' Every element takes at least one byte, and a string at least its length prefix, so a
        ' count above the remaining bytes must be corrupt. Non-seekable streams get only the
        ' negative check.
        If int64Count < 0 Then
            Throw New InvalidDataException("Count in file is negative.")
        End If
        Dim objStream As Stream = objBReader.BaseStream
        If objStream.CanSeek AndAlso int64Count > objStream.Length - objStream.Position Then
            Throw New InvalidDataException("Count in file exceeds the remaining data.")
        End If
    End Sub

    ' Make sure the dimensions of a table read from the stream are valid
    Private Shared Sub CheckTableSize(ByVal objBReader As BinaryReader, ByVal intXUpper As Integer, ByVal intYUpper As Integer)
        CheckCount(objBReader, intXUpper)
        CheckCount(objBReader, intYUpper)
        ' Multiplied as Long so the product cannot overflow. For example, 50000 by 50000 is
        ' 2,500,000,000, above Int32.MaxValue.
        CheckCount(objBReader, CLng(intXUpper) * CLng(intYUpper))
    End Sub
End Class
