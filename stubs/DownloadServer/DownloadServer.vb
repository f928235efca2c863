' Stand-in for the download server that the installer's links name (downloads.example): serves
' the files of a folder over HTTP on 127.0.0.1. It takes both "GET /installer/..." and the
' absolute form "GET http://downloads.example/installer/..." that a proxy receives.
' Usage: DownloadServer PORT FOLDER
Module DownloadServer

    Sub Main(ByVal args As String())
        Dim slozka As String = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Serving " & slozka & " on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim klient As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Obsluz(klient, slozka))
        Loop
    End Sub

    Private Sub Obsluz(ByVal klient As TcpClient, ByVal slozka As String)
        Try
            Using klient
                Dim proud As NetworkStream = klient.GetStream()
                Dim cteni As New StreamReader(proud, Encoding.ASCII)
                Dim pozadavek As String() = cteni.ReadLine().Split(" "c)
                Do While cteni.ReadLine() <> ""
                Loop

                Dim cil As String = pozadavek(1)
                If cil.StartsWith("http://") Then cil = New Uri(cil).AbsolutePath
                Dim soubor As String = Path.Combine(slozka, Uri.UnescapeDataString(cil).TrimStart("/"c))
                If Not File.Exists(soubor) Then
                    Odpovez(proud, "404 Not Found", 0)
                    Return
                End If
                Using data As FileStream = File.OpenRead(soubor)
                    Odpovez(proud, "200 OK", data.Length)
                    If pozadavek(0) = "GET" Then data.CopyTo(proud)
                End Using
            End Using
        Catch ex As IOException
            'Klient zavrel spojeni driv (napr. zjistoval jen velikost)
        End Try
    End Sub

    Private Sub Odpovez(ByVal proud As Stream, ByVal stav As String, ByVal delka As Long)
        Dim hlavicka As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & stav & vbCrLf &
            "Content-Type: application/octet-stream" & vbCrLf & "Content-Length: " & delka & vbCrLf &
            "Connection: close" & vbCrLf & vbCrLf)
        proud.Write(hlavicka, 0, hlavicka.Length)
    End Sub
End Module
