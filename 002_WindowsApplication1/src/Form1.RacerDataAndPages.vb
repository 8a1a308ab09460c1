Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads each entrant's racer file, as 成績書く writes it (record 1 the ring's er and ABC,
    ''' records 2 to 50 one race each), and fills the racer-data labels of the six rows.
    ''' </summary>
    Public Sub 選手データ読む()
        On Error Resume Next
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
        Dim lcx() As Object = {lc1, lc2, lc3, lc4, lc5, lc6}
        Dim ljx() As Object = {lj1, lj2, lj3, lj4, lj5, lj6}
        Dim lsx() As Object = {ls1, ls2, ls3, ls4, ls5, ls6}
        Dim ten() As Integer = {0, 10, 8, 6, 4, 2, 1}
        Dim kon As String = Today.AddDays(-7).ToString("yyMMdd")
        Dim gyo As Integer = Rsn(Fbs, Frs)
        Dim i, k, n, er, ABC, rec, fno As Integer
        Dim ww, code As String

        For i = 1 To 6
            lssu(i).Text = "" : lhst1(i).Text = "" : lhst2(i).Text = "" : lfk(i).Text = ""
            lhtj(i).Text = "" : lstim(i).Text = "" : lhstim(i).Text = ""
            lznt(i).Text = "" : lznc(i).Text = "" : lzns(i).Text = ""
            ltt(i - 1).Text = "" : lst(i - 1).Text = ""
            lt1(i - 1).Text = "" : lt2(i - 1).Text = "" : lt3(i - 1).Text = ""
            lb1(i - 1).Text = "" : lb2(i - 1).Text = "" : lb3(i - 1).Text = ""
            For k = 0 To 9
                lcx(i - 1)(k).Text = "" : ljx(i - 1)(k).Text = "" : lsx(i - 1)(k).Text = ""
            Next k

            code = t(gyo + 4 + i).Substring(2, 4)
            ' 成績書く's folder rule, word for word, so that both name the same file.
            ww = ""
            If Val(code) > 100 And Val(code) < 10000 Then
                If code < "1000" Then ww = "1000"
                If code >= "1000" And code < "2000" Then ww = "1000"
                If code >= "2000" And code < "3000" Then ww = "2000"
                If code >= "3000" And code < "4000" Then ww = "3000"
                If code >= "4000" And code < "5000" Then ww = "4000"
                If code >= "5000" And code < "6000" Then ww = "5000"
                If code >= "6000" Then ww = "6000"
            End If
            Dim fs As String = "c:" & File3 & ww & "\" & code & ".txt"
            If Len(code) <> 4 Or File.Exists(fs) = False Then Continue For

            fno = FreeFile()
            FileOpen(fno, fs, OpenMode.Random, , , Len(New DataCell))
            er = 0
            ABC = 0
            FileGet(fno, pos, 1)
            er = CInt(enc.GetString(pos.a).TrimEnd(Chr(0), " "c))
            ABC = CInt(enc.GetString(pos.b).TrimEnd(Chr(0), " "c))
            ' Before the ring wraps er stays 2 and records 2 to ABC hold races; after it, all 49.
            n = If(er = 2, ABC - 1, 49)
            Dim c(n), d(n), e(n), co(n), f(n), g(n), a(n), b(n) As String
            For k = 1 To n
                rec = ABC - k + 1
                If rec < 2 Then rec = rec + 49
                FileGet(fno, pos, rec)
                a(k) = enc.GetString(pos.a).TrimEnd(Chr(0), " "c)
                b(k) = enc.GetString(pos.b).TrimEnd(Chr(0), " "c)
                c(k) = enc.GetString(pos.c).TrimEnd(Chr(0), " "c)
                d(k) = enc.GetString(pos.d).TrimEnd(Chr(0), " "c)
                e(k) = enc.GetString(pos.e).TrimEnd(Chr(0), " "c)
                co(k) = enc.GetString(pos.crlf).TrimEnd(Chr(0), " "c)
                f(k) = enc.GetString(pos.f).TrimEnd(Chr(0), " "c)
                g(k) = enc.GetString(pos.g).TrimEnd(Chr(0), " "c)
            Next k
            FileClose(fno)
            If n < 1 Then Continue For

            Dim jun(3) As Integer, fk As Integer = 0, ten1 As Integer = 0, nd As Integer = 0, nst As Integer = 0, nkon As Integer = 0, ntm As Integer = 0
            Dim sd As Single = 0, sst As Single = 0, skon As Single = 0, stm As Single = 0
            Dim best As String = ""
            For k = 1 To n
                If Val(c(k)) >= 1 And Val(c(k)) <= 3 Then jun(Val(c(k))) = jun(Val(c(k))) + 1
                If Val(c(k)) >= 1 And Val(c(k)) <= 6 Then ten1 = ten1 + ten(Val(c(k)))
                If c(k).StartsWith("F") Then fk = fk + 1
                If Val(d(k)) > 0 Then
                    nd = nd + 1
                    sd = sd + Val(d(k))
                End If
                If e(k) <> "" Then
                    nst = nst + 1
                    sst = sst + Val(e(k))
                    If b(k) = Fbs And a(k) >= kon Then
                        nkon = nkon + 1
                        skon = skon + Val(e(k))
                    End If
                End If
                If Len(g(k)) = 6 Then
                    ntm = ntm + 1
                    stm = stm + Val(g(k).Substring(0, 1)) * 60 + Val(g(k).Substring(2, 4))
                    If best = "" Or g(k) < best Then best = g(k)
                End If
            Next k

            lssu(i).Text = Format(ten1 / n, "0.00")
            lfk(i).Text = CStr(fk)
            lb1(i - 1).Text = CStr(jun(1))
            lb2(i - 1).Text = CStr(jun(2))
            lb3(i - 1).Text = CStr(jun(3))
            lt1(i - 1).Text = Format(jun(1) * 100 / n, "0")
            lt2(i - 1).Text = Format(jun(2) * 100 / n, "0")
            lt3(i - 1).Text = Format(jun(3) * 100 / n, "0")
            If nd > 0 Then
                ltt(i - 1).Text = Format(sd / nd, "0.00")
                lhtj(i).Text = ltt(i - 1).Text
            End If
            If nst > 0 Then lhst1(i).Text = Format(sst / nst, "00")
            lhst2(i).Text = If(nkon > 0, Format(skon / nkon, "00"), "N")
            If ntm > 0 Then
                lst(i - 1).Text = best
                lstim(i).Text = best.Substring(0, 1) & ":" & best.Substring(2, 4)
                lhstim(i).Text = Int(stm / ntm / 60) & ":" & Format(stm / ntm - Int(stm / ntm / 60) * 60, "00.0")
            End If
            lznt(i).Text = StrConv(CStr(Val(c(1))), VbStrConv.Wide)
            lznc(i).Text = co(1)
            lzns(i).Text = e(1)
            For k = 0 To 9
                If k + 1 > n Then Exit For
                lcx(i - 1)(k).Text = co(k + 1)
                ljx(i - 1)(k).Text = f(k + 1)
                lsx(i - 1)(k).Text = e(k + 1)
            Next k
        Next i
    End Sub

    ''' <summary>
    ''' Counts the races of venue Fbs that 成績書く recorded in its venue file into the 出目 grid:
    ''' first places, 2連単 pairs and 3連単 orders. Label860 shows how many races were counted,
    ''' ListBox20 every 3連単 order that came in, with its count.
    ''' </summary>
    Public Sub deme()
        On Error Resume Next
        ' The grid's labels: per 2連単 pair a-b (1-2, 1-3, ... 6-5) the pair's count, then its four
        ' 3連単 orders a-b-c in rising c.
        Dim dmh() As String = Split("873,876,875,874,868;872,885,884,883,882;871,889,888,887,886;870,893,892,891,890;869,897,896,895,894;938,1006,1005,1004,1003;924,1002,1001,999,998;923,997,996,995,994;922,993,992,991,990;921,989,986,988,987;1056,1026,1025,1024,1023;1055,1022,1021,1020,1019;1054,1018,1017,1016,1015;1053,1014,1013,1012,1011;1052,1010,1007,1009,1008;1106,1077,1076,1075,1074;1105,1073,1072,1071,1070;1104,1069,1068,1067,1066;1103,1065,1064,1063,1062;1102,1061,1058,1060,1059;1156,1128,1127,1126,1125;1155,1124,1123,1157,1122;1154,1121,1120,1119,1159;1153,1118,1117,1116,1115;1152,1114,1111,1113,1112;1212,1182,1181,1180,1179;1210,1178,1177,1161,1176;1209,1175,1174,1173,1160;1208,1172,1171,1170,1169;1207,1168,1165,1167,1166", ";")
        Dim lbx() As Label = {Label861, Label862, Label863, Label864, Label865, Label866}
        Dim san(6, 6, 6), ni(6, 6), iti(6) As Integer
        Dim a, b, c, g, z, p, fno, n As Integer
        Dim pos1 As Person3

        For Each dl As String In dmh
            For Each nm As String In Split(dl, ",")
                Panel28.Controls("Label" & nm).Text = ""
            Next
        Next
        For a = 0 To 5
            lbx(a).Text = ""
        Next a
        Label860.Text = ""
        ListBox20.Items.Clear()
        Dim fil As String = "c:" & File3 & Fbs & ".dat"
        If Fbs = "" Or File.Exists(fil) = False Then Exit Sub

        fno = FreeFile()
        FileOpen(fno, fil, OpenMode.Random, , , Len(pos1))
        FileGet(fno, pos1, 1)
        g = Val(pos1.a2)
        z = Val(pos1.a3)
        ' Until the ring wraps z stays 2 and records 2 to g hold races; after it, 2 to 277.
        If z > 2 Then g = 277
        For p = 2 To g
            FileGet(fno, pos1, p)
            Dim s3 As String = Trim(pos1.a2)
            Dim s2 As String = Trim(pos1.a5)
            If Len(s3) >= 5 Then
                a = Val(s3.Substring(0, 1))
                b = Val(s3.Substring(2, 1))
                c = Val(s3.Substring(4, 1))
                If a >= 1 And a <= 6 And b >= 1 And b <= 6 And c >= 1 And c <= 6 Then
                    n = n + 1
                    iti(a) = iti(a) + 1
                    san(a, b, c) = san(a, b, c) + 1
                End If
            End If
            If Len(s2) >= 3 Then
                a = Val(s2.Substring(0, 1))
                b = Val(s2.Substring(2, 1))
                If a >= 1 And a <= 6 And b >= 1 And b <= 6 Then ni(a, b) = ni(a, b) + 1
            End If
        Next p
        FileClose(fno)

        Label860.Text = n & "レース"
        For a = 1 To 6
            lbx(a - 1).Text = CStr(iti(a))
        Next a
        p = 0
        For a = 1 To 6
            For b = 1 To 6
                If a = b Then Continue For
                Dim nms() As String = Split(dmh(p), ",")
                Panel28.Controls("Label" & nms(0)).Text = CStr(ni(a, b))
                z = 1
                For c = 1 To 6
                    If c = a Or c = b Then Continue For
                    Panel28.Controls("Label" & nms(z)).Text = CStr(san(a, b, c))
                    If san(a, b, c) > 0 Then ListBox20.Items.Add(a & "-" & b & "-" & c & "  " & san(a, b, c))
                    z = z + 1
                Next c
                p = p + 1
            Next b
        Next a
    End Sub

    ''' <summary>
    ''' Loads the race's pre-race page (venue Label1271, race Label1269) and fills the exhibition
    ''' times, the start-exhibition courses and timings, and the weather labels.
    ''' </summary>
    Public Sub 直前情報()
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        Fbs = Label1271.Text
        Frs = Label1269.Text
        Dim i, j, k, jx As Integer
        RichTextBox1.Text = ""
        WebBrowser1.Url = New Uri("https://boatrace.jp/owpc/pc/race/beforeinfo?rno=" & Frs & "&jcd=" & Fbs & "&hd=" & Today.ToString("yyyyMMdd"))
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And WebBrowser1.IsBusy = False

        Dim r() As String = 区切り(RichTextBox1.Text, j)

        ' 展示タイム: then per boat its number and exhibition time.
        jx = Array.LastIndexOf(r, "展示タイム", j)
        If jx > 0 Then
            For i = 1 To 6
                lhnj(i).Text = r(jx + i * 2)
                ltenj(i).Text = r(jx + i * 2)
            Next i
            For i = 1 To 6
                k = 1
                For j2 As Integer = 1 To 6
                    If Val(lhnj(i).Text) > Val(lhnj(j2).Text) Then k = k + 1
                Next j2
                ltenj2(i).Text = CStr(k)
            Next i
        End If
        ' スタート展示: then per course the boat number and its start timing.
        jx = Array.LastIndexOf(r, "スタート展示", j)
        If jx > 0 Then
            For i = 1 To 6
                Dim bt As Integer = Val(r(jx + i * 2 - 1))
                If bt >= 1 And bt <= 6 Then
                    lcnc(bt).Text = CStr(i)
                    lcns(bt).Text = r(jx + i * 2)
                End If
            Next i
        End If
        ' 水面気象情報: then pairs of caption and value.
        jx = Array.LastIndexOf(r, "水面気象情報", j)
        If jx > 0 Then
            Label599.Text = r(jx + 2)
            Label597.Text = r(jx + 4)
            Label589.Text = r(jx + 6)
            Label587.Text = r(jx + 8)
            Label601.Text = r(jx + 10)
        End If
    End Sub

    ''' <summary>
    ''' Reads the old race page that オッズ旧 or オッズ旧3 loaded into RichTextBox1: the 2連単 odds
    ''' after "２連単オッズ" (30 pairs of order and odds) and the 3連単 odds after "３連単オッズ"
    ''' (120 pairs). Sets ozuno1 to the cheapest 2連単 odds, syoub0, syoub00 and syoub2 to the
    ''' cheapest 3連単 odds and its order.
    ''' </summary>
    Public Sub オッズ旧2()
        On Error Resume Next
        Dim j As Integer
        Dim r() As String = 区切り(RichTextBox1.Text, j)
        Dim km(120), oz(120) As String

        If 安い順(r, j, "２連単オッズ", 30, km, oz) Then
            ozuno1 = oz(1)
            If Val(ozuno1) >= "3.0" Then ozuno1 = "-.-"
        End If
        If 安い順(r, j, "３連単オッズ", 120, km, oz) Then
            syoub0 = oz(1)
            syoub00 = km(1)
            syoub2 = km(1)
        End If
    End Sub

    ''' <summary>
    ''' Takes the n pairs of order and odds after the segment mark into km and oz, cheapest first
    ''' ("0.0", no sale, last); False when the page has no such segment.
    ''' </summary>
    Private Function 安い順(r() As String, j As Integer, mark As String, n As Integer, km() As String, oz() As String) As Boolean
        Dim i, k As Integer
        Dim w As String
        Dim jx As Integer = Array.LastIndexOf(r, mark, j)
        If jx <= 0 Then Return False
        For i = 1 To n
            km(i) = r(jx + i * 2 - 1)
            oz(i) = r(jx + i * 2)
            If oz(i) = "0.0" Then oz(i) = "9999.9"
        Next i
        For i = 1 To n - 1
            For k = i + 1 To n
                If Val(oz(i)) > Val(oz(k)) Then
                    w = oz(i) : oz(i) = oz(k) : oz(k) = w
                    w = km(i) : km(i) = km(k) : km(k) = w
                End If
            Next k
        Next i
        Return True
    End Function

    ''' <summary>
    ''' Cuts a page into its text segments, the parts between '>' and '<' that are not blank, as
    ''' the page readers do; r(1) to r(j) hold them.
    ''' </summary>
    Private Function 区切り(ByVal rwk As String, ByRef j As Integer) As String()
        Dim r() As String = New String(3000) {}
        Dim i, sby As Integer
        j = 0
        For i = 1 To Len(rwk)
            If rwk.Substring(i - 1, 1) = ">" Then sby = i
            If rwk.Substring(i - 1, 1) = "<" And i - sby - 1 > 0 And j < 3000 Then
                If rwk.Substring(sby, i - sby - 1) > " " Then
                    j = j + 1
                    r(j) = rwk.Substring(sby, i - sby - 1)
                End If
            End If
        Next i
        Return r
    End Function

    ''' <summary>
    ''' Loads the old race page of venue Fbs, race Frs itself and reads its odds (オッズ旧2).
    ''' </summary>
    Public Sub オッズ旧3()
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        RichTextBox1.Text = ""
        WebBrowser1.Url = New Uri("http://www.mbrace.or.jp/od/O/" & Fbs & "/ON" & Frs & ".html")
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And WebBrowser1.IsBusy = False
        オッズ旧2()
    End Sub
End Class
