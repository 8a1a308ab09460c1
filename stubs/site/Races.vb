' Race data of the site stand-in. Everything is computed from data/racers.txt and
' data/venues.txt for the date, venue and race asked, so one race gives the same entrants,
' odds and result on every page, and another date gives that date's races.
Imports System.Text

Module Races
    Public Racers As New List(Of String())
    Public VenueNames(24) As String
    Const Filler As String = "・"

    Public Class Race
        Public D As Date, V As Integer, R As Integer, Start As Date
        Public Who(6) As Integer, MotorNo(6), BoatNo(6) As Integer
        Public MotorRate(6), BoatRate(6), P(6) As Double
        Public Ex(6) As String, Course(6), St(6) As Integer
        Public Order(6) As Integer, Time(6) As String

        Function Racer(b As Integer) As String()
            Return Racers(Who(b))
        End Function

        Function Finished() As Boolean
            Return Now >= Start
        End Function

        ' Probability of an order a-b(-c) under the race's strengths, and odds at 75% payback.
        Function Prob(a As Integer, b As Integer, Optional c As Integer = 0) As Double
            Dim x As Double = P(a) * P(b) / (1 - P(a))
            If c > 0 Then x = x * P(c) / (1 - P(a) - P(b))
            Return x
        End Function

        Function Odds(pr As Double) As String
            ' Odds come from the race's modelled probabilities at a fixed 75% return, not from
            ' betting pools as pari-mutuel odds do, so they never move as the start nears; for
            ' example, a probability of 0.25 gives 0.75 / 0.25 = "3.0", and every value is held
            ' between 1.0 and 9999.9.
            Return Math.Min(9999.9, Math.Max(1.0, Math.Round(0.75 / pr, 1))).ToString("0.0")
        End Function

        Function Odds2(a As Integer, b As Integer) As String
            Return Odds(Prob(a, b))
        End Function

        Function Odds3(a As Integer, b As Integer, c As Integer) As String
            Return Odds(Prob(a, b, c))
        End Function

        Function Odds3f(a As Integer, b As Integer, c As Integer) As String
            Return Odds(Prob(a, b, c) + Prob(a, c, b) + Prob(b, a, c) + Prob(b, c, a) + Prob(c, a, b) + Prob(c, b, a))
        End Function

        Function Place(b As Integer) As String
            Dim t As Double = P(b)
            For o As Integer = 1 To 6
                If o <> b Then t += Prob(o, b)
            Next
            Return Math.Max(1.0, Math.Round(0.6 / t, 1)).ToString("0.0") & "-" & Math.Max(1.0, Math.Round(0.9 / t, 1)).ToString("0.0")
        End Function

        ' All orders of the kind (2 or 3 boats), cheapest first.
        Function Ranked(n As Integer) As List(Of Integer())
            Dim l As New List(Of Integer())
            For a As Integer = 1 To 6
                For b As Integer = 1 To 6
                    If b = a Then Continue For
                    If n = 2 Then
                        l.Add({a, b})
                        Continue For
                    End If
                    For c As Integer = 1 To 6
                        If c <> a And c <> b Then l.Add({a, b, c})
                    Next
                Next
            Next
            Return l.OrderByDescending(Function(x) If(n = 2, Prob(x(0), x(1)), Prob(x(0), x(1), x(2)))).ToList()
        End Function

        Function Popularity(n As Integer) As Integer
            Dim l As List(Of Integer()) = Ranked(n)
            For i As Integer = 0 To l.Count - 1
                If l(i)(0) = Order(1) And l(i)(1) = Order(2) And (n = 2 OrElse l(i)(2) = Order(3)) Then Return i + 1
            Next
            Return 0
        End Function

        Function Payout(n As Integer) As Integer
            Return CInt(Val(If(n = 2, Odds2(Order(1), Order(2)), Odds3(Order(1), Order(2), Order(3)))) * 100)
        End Function
    End Class

    Sub Load(dir As String)
        For Each l As String In IO.File.ReadAllLines(IO.Path.Combine(dir, "racers.txt"), Encoding.UTF8)
            If l.StartsWith("#") OrElse l.Trim() = "" Then Continue For
            Racers.Add(l.Split(","c))
        Next
        For Each l As String In IO.File.ReadAllLines(IO.Path.Combine(dir, "venues.txt"), Encoding.UTF8)
            If l.StartsWith("#") OrElse l.Trim() = "" Then Continue For
            VenueNames(CInt(l.Split(","c)(0))) = l.Split(","c)(1)
        Next
    End Sub

    Function Seed(ParamArray parts() As Integer) As Integer
        Dim h As Long = 17
        For Each x As Integer In parts
            h = (h * 31 + x) Mod 2147483647L
        Next
        Return CInt(h)
    End Function

    Function Key(d As Date) As Integer
        Return d.Year * 10000 + d.Month * 100 + d.Day
    End Function

    ''' <summary>The venues that hold races on a date: six of the 24, the same every time.</summary>
    Function Venues(d As Date) As List(Of Integer)
        ' Every date has exactly six venues, drawn by a generator seeded with the date alone. On
        ' the real circuit the number of venues racing changes from day to day, so here any date,
        ' past or future, shows a full card of six.
        Dim rnd As New Random(Seed(Key(d)))
        Return Enumerable.Range(1, 24).OrderBy(Function(x) rnd.Next()).Take(6).OrderBy(Function(x) x).ToList()
    End Function

    Function DayOfMeet(d As Date, v As Integer) As Integer
        ' The meet day runs 1 to 6 in a cycle over the days since 1 January 2000, shifted by the
        ' venue number, whereas real meets differ in length, so this numbering follows no real
        ' schedule.
        Return 1 + (CInt((d - #1/1/2000#).TotalDays) + v) Mod 6
    End Function

    Function GetRace(d As Date, v As Integer, r As Integer) As Race
        If r < 1 Or r > 12 OrElse Not Venues(d).Contains(v) Then Return Nothing
        Dim rnd As New Random(Seed(Key(d), v, r))
        Dim x As New Race With {.D = d.Date, .V = v, .R = r}
        ' Each venue runs twelve races 30 minutes apart from 10:00, with a venue offset of (v Mod
        ' 6) * 4 minutes, from 0 to 20 (venue 7, race 1 starts at 10:04). Real start times vary by
        ' venue and day and include evening cards.
        x.Start = d.Date.AddHours(10).AddMinutes((r - 1) * 30 + (v Mod 6) * 4)
        Dim pool As List(Of Integer) = Enumerable.Range(0, Racers.Count).OrderBy(Function(i) rnd.Next()).ToList()
        Dim w(6), sum As Double
        For b As Integer = 1 To 6
            x.Who(b) = pool(b - 1)
            x.MotorNo(b) = rnd.Next(10, 80)
            x.BoatNo(b) = rnd.Next(10, 80)
            x.MotorRate(b) = 20 + rnd.NextDouble() * 40
            x.BoatRate(b) = 20 + rnd.NextDouble() * 40
            x.Ex(b) = (6.5 + rnd.Next(0, 40) / 100).ToString("0.00")
            x.St(b) = rnd.Next(5, 26)
            ' Each boat enters from the course that matches its number, whereas in a real race a
            ' boat can take another course at the start.
            x.Course(b) = b
            w(b) = Math.Exp((Val(x.Racer(b)(6)) + x.MotorRate(b) / 20 + (7 - b) * 0.7) / 1.6)
            sum += w(b)
        Next
        For b As Integer = 1 To 6
            x.P(b) = w(b) / sum
        Next
        ' The result: boats drawn one by one in proportion to what strength is left.
        Dim left As New List(Of Integer)({1, 2, 3, 4, 5, 6})
        For pos As Integer = 1 To 6
            Dim t As Double = left.Sum(Function(b) w(b)) * rnd.NextDouble()
            Dim pick As Integer = left.Last()
            For Each b As Integer In left
                t -= w(b)
                If t <= 0 Then
                    pick = b
                    Exit For
                End If
            Next
            x.Order(pos) = pick
            left.Remove(pick)
        Next
        Dim sec As Double = 106 + rnd.Next(0, 50) / 10
        For pos As Integer = 1 To 6
            x.Time(pos) = Int(sec / 60) & "." & (sec - Int(sec / 60) * 60).ToString("00.0")
            sec += 0.5 + rnd.Next(0, 25) / 10
        Next
        Return x
    End Function

    ' Writes text into a line at a character column, as the fixed-column files need.
    Sub Put(l As StringBuilder, col As Integer, s As String)
        While l.Length < col + s.Length
            l.Append(" "c)
        End While
        l.Remove(col, s.Length)
        l.Insert(col, s)
    End Sub

    Function Wide(s As String) As String
        Return String.Concat(s.Select(Function(ch) If(Char.IsDigit(ch), ChrW(AscW(ch) + &HFEE0), ch)))
    End Function

    ''' <summary>The day's programme, b&lt;yyMMdd&gt;.txt, one BBGN..BEND block a venue.</summary>
    Function Programme(d As Date) As String
        Dim o As New StringBuilder
        For Each v As Integer In Venues(d)
            Dim vv As String = v.ToString("00")
            o.AppendLine(vv & "BBGN")
            o.AppendLine("ボートレース" & VenueNames(v) & "　　　" & d.ToString("yyyy年MM月dd日"))
            o.AppendLine("")
            o.AppendLine("　　　　　　　　　番　組　表")
            o.AppendLine("")
            o.AppendLine("　　　一般競走")
            o.AppendLine("")
            o.AppendLine("   　第" & Wide(DayOfMeet(d, v).ToString()) & "日　　" & Wide(d.ToString("yyyy")) & "年" & Wide(d.ToString("MM")) & "月" & Wide(d.ToString("dd")) & "日")
            o.AppendLine("")
            For r As Integer = 1 To 12
                Dim x As Race = GetRace(d, v, r)
                Dim head As String = If(r < 10, "　" & Wide(r.ToString()), Wide(r.ToString())) & "Ｒ  一般        Ｈ１８００ｍ  電話投票締切予定"
                o.AppendLine(head & Wide(x.Start.ToString("HH")) & "：" & Wide(x.Start.ToString("mm")) & "　")
                o.AppendLine("-------------------------------------------------------------------------------")
                o.AppendLine("艇 選手 選手  年 支 体級    全国      当地     モーター   ボート   今節成績  早")
                o.AppendLine("番 登番  名   齢 部 重別 勝率  2率  勝率  2率  NO  2率  NO  2率  １２３４５６ 見")
                o.AppendLine("-------------------------------------------------------------------------------")
                For b As Integer = 1 To 6
                    Dim rc As String() = x.Racer(b)
                    Dim l As New StringBuilder
                    Put(l, 0, b.ToString())
                    Put(l, 2, rc(0))
                    Put(l, 6, rc(1))
                    Put(l, 10, rc(2) & rc(3) & rc(4) & rc(5))
                    Put(l, 19, rc(6))
                    Put(l, 24, Math.Max(1.0, Val(rc(6)) - 0.4 + (x.MotorNo(b) Mod 9) / 10).ToString("0.00"))
                    Put(l, 29, (Val(rc(6)) * 6.5).ToString("00.00"))
                    Put(l, 35, (Val(rc(6)) * 6).ToString("00.00"))
                    Put(l, 41, x.MotorNo(b).ToString())
                    Put(l, 44, x.MotorRate(b).ToString("00.00"))
                    Put(l, 50, x.BoatNo(b).ToString())
                    Put(l, 53, x.BoatRate(b).ToString("00.00"))
                    Put(l, 59, "          ")
                    Put(l, 71, ((x.Who(b) Mod 12) + 1).ToString().PadLeft(2))
                    o.AppendLine(l.ToString())
                Next
                o.AppendLine("")
            Next
            o.AppendLine(vv & "BEND")
        Next
        Return o.ToString()
    End Function

    ''' <summary>The day's results, k&lt;yyMMdd&gt;.txt, one KBGN..KEND block a venue, 20 lines a race.</summary>
    Function Results(d As Date) As String
        Dim o As New StringBuilder
        For Each v As Integer In Venues(d)
            Dim vv As String = v.ToString("00")
            o.AppendLine(vv & "KBGN")
            o.AppendLine("ボートレース" & VenueNames(v) & "　　　競走成績")
            o.AppendLine("")
            For r As Integer = 1 To 12
                Dim x As Race = GetRace(d, v, r)
                Dim l As New StringBuilder
                Put(l, 2, r.ToString().PadLeft(2) & "R       一般                 Ｈ１８００ｍ")
                o.AppendLine(l.ToString())
                o.AppendLine("  着 艇 登番  選　手　名　　展示 進入 スタート レース")
                o.AppendLine("  -------------------------------------------------------")
                For pos As Integer = 1 To 6
                    Dim b As Integer = x.Order(pos)
                    l = New StringBuilder
                    Put(l, 2, pos.ToString("00"))
                    Put(l, 6, b.ToString())
                    Put(l, 8, x.Racer(b)(0))
                    Put(l, 13, x.Racer(b)(1))
                    Put(l, 24, x.MotorNo(b).ToString())
                    Put(l, 28, x.BoatNo(b).ToString())
                    Put(l, 31, x.Ex(b))
                    Put(l, 38, x.Course(b).ToString())
                    Put(l, 43, "0." & x.St(b).ToString("00"))
                    Put(l, 52, x.Time(pos))
                    o.AppendLine(l.ToString())
                Next
                o.AppendLine("")
                o.AppendLine("        単勝     " & x.Order(1) & "        " & x.Odds(x.P(x.Order(1))))
                o.AppendLine("        複勝     " & x.Order(1) & "        " & x.Place(x.Order(1)))
                For Each n As Integer In {2, 3}
                    l = New StringBuilder
                    Put(l, 8, If(n = 2, "２連単", "３連単"))
                    Put(l, 14, If(n = 2, x.Order(1) & "-" & x.Order(2), x.Order(1) & "-" & x.Order(2) & "-" & x.Order(3)))
                    Put(l, 20, x.Payout(n).ToString().PadLeft(8))
                    Put(l, 33, x.Popularity(n).ToString().PadLeft(5))
                    o.AppendLine(l.ToString())
                    If n = 2 Then
                        o.AppendLine("        ２連複   " & Math.Min(x.Order(1), x.Order(2)) & "-" & Math.Max(x.Order(1), x.Order(2)))
                        o.AppendLine("        拡連複   " & x.Order(1) & "-" & x.Order(2))
                        o.AppendLine("                 " & x.Order(1) & "-" & x.Order(3))
                        o.AppendLine("                 " & x.Order(2) & "-" & x.Order(3))
                    End If
                Next
                o.AppendLine("        ３連複   " & String.Join("-", {x.Order(1), x.Order(2), x.Order(3)}.OrderBy(Function(b) b)))
                o.AppendLine("")
            Next
            o.AppendLine(vv & "KEND")
        Next
        Return o.ToString()
    End Function

    ' A page whose body text the readers cut into segments between '>' and '<', one <p> each and
    ' no empty ones between (a reader keeps what it cut past its last segment). pad characters
    ' of an attribute come first, so the segments start after the reader's first character; and
    ' the page runs on to 56000 characters, past the last character any reader looks at, as the
    ' site's pages do (a reader that runs past the end adds an empty segment at every step).
    Function Page(pad As Integer, segs As IEnumerable(Of String)) As String
        Dim body As String = "<body><div title=""" & New String("-"c, pad) & """></div>" & String.Concat(segs.Select(Function(s) "<p>" & s))
        Return "<html><head><meta charset=""utf-8""></head>" & body & "<div title=""" & New String("-"c, Math.Max(0, 56000 - body.Length)) & """></div></body></html>"
    End Function

    Function Fill(n As Integer) As List(Of String)
        Return Enumerable.Repeat(Filler, n).ToList()
    End Function

    Function Heads(x As Race) As List(Of String)
        Dim l As New List(Of String)
        For b As Integer = 1 To 6
            l.Add(b.ToString())
            l.Add(x.Racer(b)(1))
        Next
        Return l
    End Function

    ''' <summary>odds2tf: the 2連単 grid, by second boat in rows and first boat in columns.</summary>
    Function Exacta(x As Race) As String
        Dim s As New List(Of String)({"2連単オッズ"})
        s.AddRange(Heads(x))
        For row As Integer = 1 To 5
            For a As Integer = 1 To 6
                Dim b As Integer = Enumerable.Range(1, 6).Where(Function(k) k <> a).ElementAt(row - 1)
                s.Add(b.ToString())
                s.Add(x.Odds2(a, b))
            Next
        Next
        Return Page(3600, s)
    End Function

    ''' <summary>oddstf: win and place odds, three segments a boat.</summary>
    Function WinPlace(x As Race) As String
        Dim s As New List(Of String)({"単勝オッズ"})
        For b As Integer = 1 To 6
            s.AddRange({b.ToString(), x.Racer(b)(1), x.Odds(x.P(b))})
        Next
        s.Add("複勝オッズ")
        For b As Integer = 1 To 6
            s.AddRange({b.ToString(), x.Racer(b)(1), x.Place(b)})
        Next
        Return Page(3100, s)
    End Function

    ''' <summary>odds3t: the 3連単 grid, first boat in columns; a row that starts a second boat
    ''' carries its label too.</summary>
    Function Trifecta(x As Race) As String
        Dim s As New List(Of String)({"3連単オッズ"})
        s.AddRange(Heads(x))
        For j As Integer = 1 To 20
            For a As Integer = 1 To 6
                Dim rest As List(Of Integer) = Enumerable.Range(1, 6).Where(Function(k) k <> a).ToList()
                Dim b As Integer = rest((j - 1) \ 4)
                Dim c As Integer = rest.Where(Function(k) k <> b).ElementAt((j - 1) Mod 4)
                If (j - 1) Mod 4 = 0 Then s.Add(b.ToString())
                s.Add(c.ToString())
                s.Add(x.Odds3(a, b, c))
            Next
        Next
        Return Page(20100, s)
    End Function

    ''' <summary>odds3f: the 3連複 table, at the places its reader takes.</summary>
    Function Trio(x As Race) As String
        Dim at As Integer() = {14, 31, 43, 55, 68, 71, 85, 87, 97, 99, 110, 113, 116, 127, 129, 131, 140, 143, 146, 149}
        Dim km As String() = {"123", "124", "125", "126", "134", "234", "135", "235", "136", "236", "145", "245", "345", "146", "246", "346", "156", "256", "356", "456"}
        Dim s As List(Of String) = Fill(115)
        s.Add("3連複オッズ")
        Dim t As List(Of String) = Fill(152)
        t(0) = "1"
        For i As Integer = 0 To 19
            t(at(i)) = x.Odds3f(Val(km(i)(0)), Val(km(i)(1)), Val(km(i)(2)))
        Next
        s.AddRange(t)
        Return Page(2400, s)
    End Function

    ''' <summary>raceresult: 3連単 then 2連単, with payout and popularity; short while not run.</summary>
    Function Result(x As Race) As String
        If Not x.Finished() Then Return "<html><body><p>レース結果はまだありません</p></body></html>"
        Dim s As List(Of String) = Fill(159)
        s.AddRange({"3連単", "組番", x.Order(1).ToString(), "-", x.Order(2).ToString(), "-", x.Order(3).ToString(), "払戻金",
                    "¥" & x.Payout(3).ToString("#,0"), x.Popularity(3).ToString()})
        s.AddRange(Fill(35))
        s.AddRange({"2連単", x.Order(1).ToString(), "-", x.Order(2).ToString(), "¥" & x.Payout(2).ToString("#,0"), x.Popularity(2).ToString()})
        Return Page(25100, s)
    End Function

    ''' <summary>beforeinfo: exhibition times, the start exhibition by course, and the weather.</summary>
    Function Before(x As Race) As String
        Dim s As New List(Of String)({"直前情報", "展示タイム"})
        For b As Integer = 1 To 6
            s.AddRange({b.ToString(), x.Ex(b)})
        Next
        s.Add("スタート展示")
        For c As Integer = 1 To 6
            Dim b As Integer = Array.IndexOf(x.Course, c)
            s.AddRange({b.ToString(), "." & x.St(b).ToString("00")})
        Next
        Dim rnd As New Random(Seed(Key(x.D), x.V))
        s.AddRange({"水面気象情報", "天候", {"晴", "曇り", "雨"}(rnd.Next(3)), "風速", rnd.Next(0, 7) & "m", "水温", (12 + rnd.Next(0, 100) / 10).ToString("0.0") & "℃",
                    "波高", rnd.Next(0, 8) & "cm", "気温", (8 + rnd.Next(0, 100) / 10).ToString("0.0") & "℃"})
        Return Page(0, s)
    End Function

    ''' <summary>pcexpect: the site's own picks, after the marker 予想フォーカス.</summary>
    Function Expect(x As Race) As String
        Dim s As List(Of String) = Fill(104)
        s.Add("予想フォーカス")
        Dim two As List(Of Integer()) = x.Ranked(2), three As List(Of Integer()) = x.Ranked(3)
        For i As Integer = 0 To 1
            s.AddRange({Math.Min(two(i)(0), two(i)(1)).ToString(), Math.Max(two(i)(0), two(i)(1)).ToString()})
        Next
        For i As Integer = 0 To 1
            s.AddRange({two(i)(0).ToString(), two(i)(1).ToString()})
        Next
        For i As Integer = 0 To 5
            s.AddRange({three(i)(0).ToString(), three(i)(1).ToString(), three(i)(2).ToString()})
        Next
        Return Page(10100, s)
    End Function

    ''' <summary>stadium: per course 1 to 6, twelve rates of the venue.</summary>
    Function Stadium(v As Integer) As String
        Dim s As New List(Of String)({VenueNames(v), "コース別成績"})
        For c As Integer = 1 To 6
            Dim rnd As New Random(Seed(v, c))
            s.Add(c.ToString())
            For k As Integer = 1 To 12
                s.Add((Math.Max(0.5, 60 - c * 9 + rnd.Next(-50, 50) / 10)).ToString("0.0") & "%")
            Next
        Next
        Return Page(10100, s)
    End Function

    ''' <summary>The old race page ON&lt;rr&gt;.html: the result, twice (the half-width segments the
    ''' raw reader matches and the ones the browser reader matches), then 2連単 and 3連単 odds.
    ''' Kept under 3000 characters, as its raw reader requires.</summary>
    Function OldPage(x As Race) As String
        Dim s As New List(Of String)
        If x.Finished() Then
            Dim k2 As String = x.Order(1) & "-" & x.Order(2), k3 As String = k2 & "-" & x.Order(3)
            s.AddRange({"･・ｼ･ｹｷ・ﾌ", x.Order(1).ToString(), x.Order(2).ToString(), x.Order(3).ToString()})
            s.AddRange({VenueNames(x.V), x.R & "R", x.D.ToString("yyyy/MM/dd"), Filler, Filler, Filler, Filler, Filler})
            s.AddRange({"｣ｲﾏ｢ﾃｱ", k2, x.Payout(2) & "ｱﾟ", x.Popularity(2) & "ﾈﾖｿﾍｵ､"})
            s.AddRange({"｣ｳﾏ｢ﾃｱ", k3, x.Payout(3) & "ｱﾟ", x.Popularity(3) & "ﾈﾖｿﾍｵ､"})
            s.AddRange(Fill(9))
            s.AddRange({"２連単", k2, x.Payout(2).ToString(), x.Popularity(2).ToString()})
            s.AddRange({"３連単", k3 & " ", x.Payout(3).ToString(), x.Popularity(3).ToString()})
        End If
        s.Add("２連単オッズ")
        For Each k As Integer() In x.Ranked(2).OrderBy(Function(y) y(0) * 10 + y(1))
            s.AddRange({k(0) & "-" & k(1), x.Odds2(k(0), k(1))})
        Next
        s.Add("３連単オッズ")
        For Each k As Integer() In x.Ranked(3).OrderBy(Function(y) y(0) * 100 + y(1) * 10 + y(2))
            s.AddRange({k(0) & k(1) & k(2), x.Odds3(k(0), k(1), k(2))})
        Next
        Return "<html><body>" & String.Join("<br>", s) & "<br></body></html>"
    End Function
End Module
