Imports System.Net

Public Class EasyHttp
    Public Enum HTTPMethod As Short
        HTTP_GET = 0
        HTTP_POST = 1
    End Enum

    ''' <summary>
    ''' Sends a GET or POST to URL and returns the whole response body as a string. An error status
    ''' that carries a body raises a new Exception whose message is that body, and a WebException
    ''' with no response is rethrown unchanged.
    ''' </summary>
    Public Shared Function Send(ByVal URL As String, Optional ByVal PostData As String = "", Optional ByVal Method As HTTPMethod = HTTPMethod.HTTP_GET, Optional ByVal ContentType As String = "")
        Dim webResponse As HttpWebResponse
        Dim webReader As IO.StreamReader
        Dim writer As IO.StreamWriter
        Dim Request As HttpWebRequest = WebRequest.Create(URL)

        ' Drops the five-character "HTTP_" prefix from the enum name, so HTTP_POST gives "POST"
        ' and HTTP_GET gives "GET".
        Request.Method = Method.ToString().Substring(5)

        'For Simple purposes, We will asume the default in the Request method is: Content-Type: application/x-www-form-urlencoded
        If Method = HTTPMethod.HTTP_POST AndAlso PostData <> "" AndAlso ContentType = "" Then
            ContentType = "application/x-www-form-urlencoded"
        End If

        If ContentType <> "" Then
            Request.ContentType = ContentType
            ' ContentLength is the UTF-8 byte count rather than the character count, which matches
            ' the StreamWriter's default UTF-8 encoding below.
            Request.ContentLength = Text.Encoding.UTF8.GetByteCount(PostData)

        End If

        If Method = HTTPMethod.HTTP_POST Then
            Try
                writer = New IO.StreamWriter(Request.GetRequestStream)
                writer.Write(PostData)
            Catch ex As Exception
                Throw
            Finally
                If writer IsNot Nothing Then
                    ' Closing the writer also closes the request stream, and that has to happen
                    ' before GetResponse is called.
                    writer.Close()
                End If
            End Try
        End If

        Try
            webResponse = Request.GetResponse
            webReader = New IO.StreamReader(webResponse.GetResponseStream)
            Return webReader.ReadToEnd

        Catch wex As WebException
            ' Get HTML content from error response
            If wex.Response Is Nothing Then Throw
            webReader = New IO.StreamReader(wex.Response.GetResponseStream)
            Throw New Exception(webReader.ReadToEnd())
        Finally
            If webReader IsNot Nothing Then
                webReader.Close()
            End If
        End Try

    End Function
End Class
