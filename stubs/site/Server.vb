' The site stand-in's web server: answers on 127.0.0.1 the requests the program sends through
' its http_proxy setting (absolute URLs) and the browser stand-in's plain ones (Host header).
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Server
    Sub Main(args As String())
        ' --lzh <archive> <member name> <file>: writes an LHA archive of one file (the update
        ' server's bken3.lzh) and ends.
        If args.Length = 4 AndAlso args(0) = "--lzh" Then
            IO.File.WriteAllBytes(args(1), Lha.Archive(args(2), IO.File.ReadAllBytes(args(3)), Now))
            Return
        End If
        Races.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Console.WriteLine("site stand-in on 127.0.0.1:" & port)
        Do
            Dim c As TcpClient = l.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(c))
        Loop
    End Sub

    Sub Serve(c As TcpClient)
        Try
            Using c
                Dim st As NetworkStream = c.GetStream()
                Dim rd As New IO.StreamReader(st, Encoding.ASCII)
                ' The method in the request line is never read, so a HEAD or POST gets the same
                ' full reply as a GET, unlike an HTTP server, which sends no body for HEAD.
                Dim first As String = rd.ReadLine()
                Dim host As String = ""
                Dim h As String = rd.ReadLine()
                ' Only the Host header is kept from the headers, and any request body is left
                ' unread.
                While h IsNot Nothing AndAlso h <> ""
                    If h.ToLower().StartsWith("host:") Then host = h.Substring(5).Trim()
                    h = rd.ReadLine()
                End While
                Dim target As String = first.Split(" "c)(1)
                Dim u As New Uri(If(target.StartsWith("/"), "http://" & host & target, target))
                Dim body As Byte() = Answer(u)
                Console.WriteLine(If(body Is Nothing, "404 ", "200 ") & u.ToString())
                Dim head As String = If(body Is Nothing, "HTTP/1.0 404 Not Found", "HTTP/1.0 200 OK") & vbCrLf &
                    "Content-Type: " & If(u.AbsolutePath.EndsWith(".lzh"), "application/octet-stream", "text/html; charset=utf-8") & vbCrLf &
                    "Content-Length: " & If(body Is Nothing, 0, body.Length) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
                Dim hb As Byte() = Encoding.ASCII.GetBytes(head)
                st.Write(hb, 0, hb.Length)
                If body IsNot Nothing Then st.Write(body, 0, body.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine("error: " & ex.Message)
        End Try
    End Sub

    Function Arg(u As Uri, name As String) As String
        For Each p As String In u.Query.TrimStart("?"c).Split("&"c)
            ' Values come back still percent-encoded, and the first one with the name wins, unlike
            ' HttpUtility.ParseQueryString, which decodes them.
            If p.StartsWith(name & "=") Then Return p.Substring(name.Length + 1)
        Next
        Return ""
    End Function

    Function Answer(u As Uri) As Byte()
        Dim p As String = u.AbsolutePath
        Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(p, "^/od2/([BK])/\d{6}/([bk])(\d{6})\.lzh$")
        If m.Success Then
            Dim d As Date = Date.ParseExact(m.Groups(3).Value, "yyMMdd", Nothing)
            Dim txt As String = If(m.Groups(1).Value = "B", Programme(d), Results(d))
            If Venues(d).Count = 0 Then Return Nothing
            Return Lha.Archive(m.Groups(2).Value.ToLower() & m.Groups(3).Value & ".txt", Encoding.UTF8.GetBytes(txt), Now)
        End If
        m = Text.RegularExpressions.Regex.Match(p, "^/od/O/(\d\d)/ON(\d\d)\.html$")
        If m.Success Then
            Dim x As Race = GetRace(Today, CInt(m.Groups(1).Value), CInt(m.Groups(2).Value))
            Return If(x Is Nothing, Nothing, Encoding.UTF8.GetBytes(OldPage(x)))
        End If
        If p = "/owpc/pc/data/stadium" Then
            Dim v As Integer = CInt(Val(Arg(u, "jcd")))
            Return If(v < 1 Or v > 24, Nothing, Encoding.UTF8.GetBytes(Stadium(v)))
        End If
        If p.StartsWith("/owpc/pc/race/") Then
            Dim d As Date
            If Not Date.TryParseExact(Arg(u, "hd"), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d) Then Return Nothing
            Dim x As Race = GetRace(d, CInt(Val(Arg(u, "jcd"))), CInt(Val(Arg(u, "rno"))))
            If x Is Nothing Then Return Nothing
            Dim page As String = Nothing
            Select Case p.Substring(14)
                Case "odds2tf" : page = Exacta(x)
                Case "oddstf" : page = WinPlace(x)
                Case "odds3t" : page = Trifecta(x)
                Case "odds3f" : page = Trio(x)
                Case "raceresult" : page = Result(x)
                Case "beforeinfo" : page = Before(x)
                Case "pcexpect" : page = Expect(x)
            End Select
            Return If(page Is Nothing, Nothing, Encoding.UTF8.GetBytes(page))
        End If
        Return Nothing
    End Function
End Module
