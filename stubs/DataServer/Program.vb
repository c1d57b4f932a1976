' Stand-in for NetDino's data server (www.kidsweb.example), which can't be had here.
' It answers GET .../daten/data.xl1 .. data.xl5 with the XML that SplashScreen1 reads:
' sx1..sx5 (factors of revoked licence keys: none revoked, so 0), nds, vs and dat.
' It listens on 127.0.0.1 only; NetDino reaches it through http_proxy=http://127.0.0.1:PORT.
' Arguments: PORT [newest version, default 20]
Module Program

    Sub Main(ByVal args As String())
        Dim port As Integer = CInt(args(0))
        Dim version As Long = If(args.Length > 1, CLng(args(1)), 20)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Beantworten(client.GetStream(), version)
            End Using
        Loop
    End Sub

    Private Sub Beantworten(ByVal stream As NetworkStream, ByVal version As Long)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim anfrage As String() = reader.ReadLine().Split(" "c)
        Do While reader.ReadLine() <> ""
        Loop

        Dim status As String = "404 Not Found"
        Dim body As Byte() = {}
        If anfrage(0) = "GET" AndAlso anfrage(1) Like "*/daten/data.xl[1-5]" Then
            status = "200 OK"
            body = Encoding.UTF8.GetBytes(Daten(version))
        End If

        Dim kopf As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: text/xml" & vbCrLf &
            "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(kopf, 0, kopf.Length)
        stream.Write(body, 0, body.Length)
    End Sub

    ' nds is the size of the document as NetDino stores it (XmlDocument Save, indented) plus 1109;
    ' nds is part of that document, so it is worked out again until it no longer changes.
    Private Function Daten(ByVal version As Long) As String
        Dim nds As Long = 0
        Dim datei As String = Path.GetTempFileName()
        Do
            Dim xml As String = "<?xml version=""1.0"" encoding=""utf-8""?><daten><sx1>0</sx1><sx2>0</sx2><sx3>0</sx3><sx4>0</sx4><sx5>0</sx5>" &
                "<nds>" & nds & "</nds><vs>" & version & "</vs><dat>" & Date.Now.ToString("yyyyMM") & "</dat></daten>"
            Dim dok As New XmlDocument()
            dok.LoadXml(xml)
            dok.Save(datei)
            Dim groesse As Long = New FileInfo(datei).Length + 1109
            If groesse = nds Then
                File.Delete(datei)
                Return xml
            End If
            nds = groesse
        Loop
    End Function

End Module
