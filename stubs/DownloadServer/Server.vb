' Stand-in for the download server (downloads.example) that the wizard's links name. It serves
' the files of a folder by the path of the request's URL, to plain and to proxy-style requests
' (absolute URI in the request line), on the port it is given; a file it does not hold gets 404.
' Start: mono DownloadServer.exe FOLDER PORT
Imports System.IO
Imports System.Net

Module Server
    Sub Main(ByVal args() As String)
        Dim Slozka As String = Path.GetFullPath(args(0))
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://*:" & args(1) & "/")
        Listener.Start()
        Console.WriteLine("Serving " & Slozka & " on port " & args(1))
        Do
            Dim Kontext As HttpListenerContext = Listener.GetContext()
            Try
                Dim Soubor As String = Path.Combine(Slozka, Uri.UnescapeDataString(Kontext.Request.Url.AbsolutePath).TrimStart("/"c))
                Console.WriteLine(Kontext.Request.HttpMethod & " " & Kontext.Request.RawUrl)
                If File.Exists(Soubor) Then
                    Dim Data() As Byte = File.ReadAllBytes(Soubor)
                    Kontext.Response.ContentLength64 = Data.Length
                    Kontext.Response.OutputStream.Write(Data, 0, Data.Length)
                Else
                    Kontext.Response.StatusCode = 404
                End If
                Kontext.Response.Close()
            Catch ex As Exception
                'Klient, který spojení zavře dřív, server nezastaví
                Console.WriteLine(ex.Message)
            End Try
        Loop
    End Sub
End Module
