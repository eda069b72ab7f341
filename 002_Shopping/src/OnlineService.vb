Imports System.Resources
Imports System.Windows.Forms
Imports System.Net
Imports System.IO
Module OnlineService

    ''' <summary>
    ''' x is appended to the URL as it is, so it must start with the query separator and already be
    ''' escaped. Any failure, including the 5-second timeout, turns off
    ''' ShoppingForm.InternetAvailable.
    ''' </summary>
    Public Sub ReportUsage(ByVal x As String)
        Try
            Dim WReq As WebRequest
            WReq = WebRequest.Create("http://services.listservice.example/sql2.php" & x)
            WReq.Timeout = 5000
            Dim WResp As WebResponse
            WResp = WReq.GetResponse()
            WResp.Close()
        Catch ex As Exception
            ShoppingForm.InternetAvailable = False
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing on any failure, so callers must check for it.
    ''' </summary>
    Public Function FetchInfo() As String
        Dim WResp As WebResponse = Nothing
        Try
            Dim myEnc As System.Text.Encoding
            myEnc = System.Text.Encoding.GetEncoding("iso-8859-1")
            Dim WReq As WebRequest
            WReq = WebRequest.Create("http://services.listservice.example/info.txt")
            WReq.Timeout = 5000
            WResp = WReq.GetResponse()
            ' Replaces the Latin-1 choice above, so the body is decoded as UTF-8.
            myEnc = System.Text.Encoding.GetEncoding("utf-8")
            Dim objReader As System.IO.StreamReader
            Dim objStream As Stream
            objStream = WResp.GetResponseStream()
            objReader = New System.IO.StreamReader(objStream, myEnc)
            FetchInfo = objReader.ReadToEnd().ToString
            WResp.Close()
        Catch eX As Exception
            If Not WResp Is Nothing Then WResp.Close()
        End Try
    End Function
End Module
