' Stand-in for the COM class Microsoft.XMLHTTP, which Mono does not have: CreateObject finds it by
' its ProgId. It makes the real HTTP request with .NET, synchronously.
<ProgId("Microsoft.XMLHTTP")>
Public Class XMLHTTP
    Private request As HttpWebRequest
    Private responseHeaders As WebHeaderCollection

    ' Only synchronous requests are made: Form1.huoqulwtime passes varAsync False.
    Public Sub Open(ByVal bstrMethod As String, ByVal bstrUrl As String, Optional ByVal varAsync As Object = True)
        request = WebRequest.Create(bstrUrl)
        request.Method = bstrMethod
    End Sub

    ' Sends the request and waits for the response. An HTTP error status is still a response whose
    ' headers can be read; a request that cannot connect raises the error.
    Public Sub send(Optional ByVal varBody As Object = Nothing)
        If request.Method <> "GET" Then
            Dim body() As Byte = System.Text.Encoding.UTF8.GetBytes(If(varBody, "").ToString())
            request.ContentLength = body.Length
            Using stream = request.GetRequestStream()
                stream.Write(body, 0, body.Length)
            End Using
        End If
        Dim response As WebResponse
        Try
            response = request.GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            response = ex.Response
        End Try
        responseHeaders = response.Headers
        response.Close()
    End Sub

    Public Function getResponseHeader(ByVal bstrHeader As String) As String
        Return responseHeaders(bstrHeader)
    End Function
End Class
