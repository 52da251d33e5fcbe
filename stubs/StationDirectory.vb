' Stand-in for the station directory whose genre and search pages frmOC.GetPaginaWeb fetches;
' no machine here reaches the real one. It listens on 127.0.0.1:8765, and the program reaches it
' with no code change through the setting http_proxy=http://127.0.0.1:8765. Each page is made
' from the request and the station list in stations.txt (id,name,genre a line).
Module StationDirectory

    Private Const Port As Integer = 8765

    Sub Main()
        Dim Stations() As String = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stations.txt"))
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("Station directory stand-in on 127.0.0.1:" & Port)
        Do
            Using Client As Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                Answer(Client.GetStream(), Stations)
            End Using
        Loop
    End Sub

    ' The request line names the page, as an address through a proxy or as a bare path:
    ' /radio/<genre> lists the stations of that genre; /Internet-Radio/<words> those whose name or
    ' genre holds every word, case ignored.
    Private Sub Answer(ByVal Stream As IO.Stream, ByVal Stations() As String)
        Dim Reader As New IO.StreamReader(Stream, Text.Encoding.ASCII)
        Dim Request() As String = (Reader.ReadLine() & "").Split(" "c)
        Do While Reader.ReadLine() <> ""
        Loop
        If Request.Length < 2 Then Exit Sub
        Dim Path As String = Uri.UnescapeDataString(New Uri(New Uri("http://localhost/"), Request(1)).AbsolutePath)
        Dim Page As New Text.StringBuilder("<html><body><h1>" & Net.WebUtility.HtmlEncode(Path) & "</h1><ul>")
        Dim Found As Integer = 0
        For Each Line As String In Stations
            Dim Field() As String = Line.Split(","c)
            If Matches(Path, Field(1), Field(2)) Then
                ' Directory pages link a station more than once: its name and a listen link.
                Dim Link As String = "http://yp.shoutcast.com/sbin/tunein-station.pls?id=" & Field(0)
                Page.Append("<li><a href=""" & Link & """>" & Net.WebUtility.HtmlEncode(Field(1)) & "</a> (" & _
                            Net.WebUtility.HtmlEncode(Field(2)) & ") <a href=""" & Link & """>Ouvir</a></li>")
                Found += 1
            End If
        Next
        Page.Append("</ul>")
        If Found = 0 Then Page.Append("<p>Nenhuma estação encontrada</p>")
        Page.Append("</body></html>")
        Dim Body() As Byte = Text.Encoding.UTF8.GetBytes(Page.ToString())
        Dim Head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf & _
                                                        "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Stream.Write(Head, 0, Head.Length)
        Stream.Write(Body, 0, Body.Length)
    End Sub

    Private Function Matches(ByVal Path As String, ByVal Name As String, ByVal Genre As String) As Boolean
        If Path.StartsWith("/radio/") Then
            Return String.Equals(Path.Substring(7), Genre, StringComparison.OrdinalIgnoreCase)
        End If
        If Not Path.StartsWith("/Internet-Radio/") Then Return False
        Dim Words() As String = Path.Substring(16).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If Words.Length = 0 Then Return False
        For Each Word As String In Words
            If (Name & " " & Genre).IndexOf(Word, StringComparison.OrdinalIgnoreCase) < 0 Then Return False
        Next
        Return True
    End Function
End Module
