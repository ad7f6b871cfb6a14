' Stand-in for the maker's API server (the fixed URL http://api.pritelinsoftware.com/index.php of
' General.Guenine and Updates), which can't be had here. The program reaches it through
' http_proxy=http://127.0.0.1:PORT with no change to its code.
' Run: mono ApiStub.exe PORT LATEST_VERSION
'   cmd=guenine  a licence server's stand-in: always refuses (False), whatever the name and serial
'   cmd=version  the latest version given on the command line
'   anything else: 400
Imports System.Net

Module ApiStub
    Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("API stub listening on port " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As String = New IO.StreamReader(context.Request.InputStream).ReadToEnd()
            Dim command As String = ""
            For Each pair As String In body.Split("&"c)
                If pair.StartsWith("cmd=") Then command = Uri.UnescapeDataString(pair.Substring(4))
            Next

            Dim answer As String = Nothing
            If context.Request.HttpMethod = "POST" AndAlso context.Request.Url.AbsolutePath = "/index.php" Then
                If command = "guenine" Then answer = "False"
                If command = "version" Then answer = args(1)
            End If
            If answer Is Nothing Then
                context.Response.StatusCode = 400
                answer = "Bad request"
            End If
            Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(answer)
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
