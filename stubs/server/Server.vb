' Stand-in for the web servers updates.example, www.cytavio.example and www.jbserver.example: a plain
' HTTP server on 127.0.0.1 that also takes proxy-style requests ("GET http://host/path HTTP/1.1"), so
' that the program reaches it through http_proxy=http://127.0.0.1:PORT. Every answer is computed from
' the request and the files in data/ beside this file; the updater is the stand-in in stubs/updater,
' which the build puts beside server.exe.
' Usage: mono server.exe [port] [data folder]   (defaults: 8421, the data folder beside the project)
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Server
    Private dataFolder As String

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8421)
        dataFolder = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "data"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            Dim host As String = ""
            Dim header As String = reader.ReadLine()
            Do While Not String.IsNullOrEmpty(header)
                If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
                header = reader.ReadLine()
            Loop
            Dim status As String = "200 OK"
            Dim body As Byte() = Nothing
            Dim parts() As String = If(requestLine, "").Split(" "c)
            If parts.Length >= 2 AndAlso parts(0) = "GET" Then
                Dim target As String = parts(1)
                If target.StartsWith("http://") Then
                    Dim uri As New Uri(target)
                    host = uri.Host
                    target = uri.PathAndQuery
                End If
                body = Answer(host.Split(":"c)(0).ToLowerInvariant(), target)
            End If
            If body Is Nothing Then
                status = "404 Not Found"
                body = Encoding.UTF8.GetBytes("Not Found")
            End If
            Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf &
                                                        "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub

    ''' <summary>The answer to a request, or Nothing for a 404.</summary>
    Public Function Answer(ByVal host As String, ByVal target As String) As Byte()
        Dim pathPart As String = target.Split("?"c)(0)
        Dim query As New Dictionary(Of String, String)
        If target.Contains("?") Then
            For Each pair As String In target.Substring(target.IndexOf("?"c) + 1).Split("&"c)
                Dim kv() As String = pair.Split({"="c}, 2)
                query(Uri.UnescapeDataString(kv(0).Replace("+", " "))) = If(kv.Length > 1, Uri.UnescapeDataString(kv(1).Replace("+", " ")), "")
            Next
        End If
        Dim text As String = Nothing
        Select Case host & pathPart
            Case "updates.example/iphoneyeta/getver.php", "www.cytavio.example/iphoneyeta/getver.php"
                text = Data("version.txt").Trim()
            Case "updates.example/iphoneyeta/iPhoneTalvariaUpdater.exe"
                Return File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iPhoneTalvariaUpdater.exe"))
            Case "www.cytavio.example/iphoneyeta/ads.php"
                text = Data("ads.html")
            Case "www.cytavio.example/iphoneyeta/ihard.txt"
                text = Data("ihard.txt")
            Case "www.jbserver.example/iphoneyeta/ipot.php"
                text = IPot(query)
            Case "www.jbserver.example/iphoneyeta/inanew.php"
                text = INaNew(query)
            Case "www.jbserver.example/iphoneyeta/icarrier.php"
                text = ICarrier(If(query.ContainsKey("imei"), query("imei"), ""))
            Case Else
                Dim nowifi As String = "www.cytavio.example/iphoneyeta/nowifi/"
                Dim fileName As String = (host & pathPart).Substring(Math.Min(nowifi.Length, (host & pathPart).Length))
                If (host & pathPart).StartsWith(nowifi) AndAlso fileName <> "" AndAlso fileName = Path.GetFileName(fileName) AndAlso
                   File.Exists(Path.Combine(dataFolder, "nowifi", fileName)) Then
                    Return File.ReadAllBytes(Path.Combine(dataFolder, "nowifi", fileName))
                End If
        End Select
        Return If(text Is Nothing, Nothing, Encoding.UTF8.GetBytes(text))
    End Function

    Private Function Data(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(dataFolder, name))
    End Function

    Private Function Lines(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(dataFolder, name)).Where(Function(l) l.Trim() <> "").ToArray()
    End Function

    ''' <summary>
    ''' ipot.txt holds "device model version tool text" a line. getmodel=D gives D's models,
    ''' getversion=DM the versions of that device and model, getjb=DMV the tool text.
    ''' </summary>
    Private Function IPot(ByVal query As Dictionary(Of String, String)) As String
        Dim rows = Lines("ipot.txt").Select(Function(l) l.Split({" "c}, 4)).Where(Function(r) r.Length = 4).ToArray()
        If query.ContainsKey("getmodel") Then
            Return String.Join(" ", rows.Where(Function(r) r(0) = query("getmodel")).Select(Function(r) r(1)).Distinct())
        ElseIf query.ContainsKey("getversion") Then
            Return String.Join(" ", rows.Where(Function(r) r(0) & r(1) = query("getversion")).Select(Function(r) r(2)).Distinct())
        ElseIf query.ContainsKey("getjb") Then
            Return String.Join(vbLf, rows.Where(Function(r) r(0) & r(1) & r(2) = query("getjb")).Select(Function(r) r(3)))
        End If
        Return ""
    End Function

    ''' <summary>
    ''' inanew.txt holds "device|version|link" a line: no query gives the devices, device=D the
    ''' versions of D, device=D and version=V the IPSW link; one a line.
    ''' </summary>
    Private Function INaNew(ByVal query As Dictionary(Of String, String)) As String
        Dim rows = Lines("inanew.txt").Select(Function(l) l.Split("|"c)).Where(Function(r) r.Length = 3).ToArray()
        If query.ContainsKey("device") AndAlso query.ContainsKey("version") Then
            Return String.Join(vbLf, rows.Where(Function(r) r(0) = query("device") AndAlso r(1) = query("version")).Select(Function(r) r(2)))
        ElseIf query.ContainsKey("device") Then
            Return String.Join(vbLf, rows.Where(Function(r) r(0) = query("device")).Select(Function(r) r(1)).Distinct())
        End If
        Return String.Join(vbLf, rows.Select(Function(r) r(0)).Distinct())
    End Function

    ''' <summary>icarrier.txt holds "imei|model|carrier|country|lock status" a line.</summary>
    Private Function ICarrier(ByVal imei As String) As String
        For Each row In Lines("icarrier.txt").Select(Function(l) l.Split("|"c)).Where(Function(r) r.Length = 5)
            If row(0) = imei Then
                Return "IMEI: " & row(0) & vbLf & "Model: " & row(1) & vbLf & "Carrier: " & row(2) & vbLf & "Country: " & row(3) & vbLf & "Lock Status: " & row(4)
            End If
        Next
        Return "IMEI not found"
    End Function
End Module
