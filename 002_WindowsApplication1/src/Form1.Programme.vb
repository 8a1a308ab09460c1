Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the result page for venue Fbs and race Frs into WebBrowser1 and waits for it to finish
    ''' loading. It then parses RichTextBox1.Text, not the browser document, into the ren2 and ren3
    ''' result globals and highlights the labels that match them. Button29_Click calls it in a loop
    ''' over races, and Button36_Click calls it after setting Label1271 and Label1269.
    ''' </summary>
    Public Sub レース結果0()
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        Fbs = Label1271.Text
        Frs = Label1269.Text
        ' While Button29_Click is looping over the twelve races it sets kenres to 1, so the race
        ' number comes from kenrs rather than from the label.
        If kenres = 1 Then
            Frs = kenrs
        End If
        Dim Filno As Integer
        Dim stb As String
        Dim Stby As Integer
        Dim Stbm As Integer
        Dim Stx As String
        Dim Sty As String
        Dim StL As String
        Dim i As Integer
        Dim j As Integer
        Dim i2 As Integer
        Dim j2 As Integer
        Dim k As Integer
        Dim F As String

        Dim Fname As String
        Dim Filxt As String

        Dim renban() As String
        Dim ts As String = ""
        ts = Frs
        Dim jx As Integer
        Dim r() As String

        Dim ryou As Integer
        Dim atmk As Integer

        Dim renpnn() As String

        Dim rsdata As String
        Dim hiduke As String
        Dim hiduke2 As String

        ' The substrings assume CStr gives a four-digit year with separators at positions 4 and 7,
        ' so a yyyy/MM/dd string becomes yyyyMMdd.
        hiduke = CStr(Today.AddDays(0))
        hiduke = hiduke.Substring(0, 4) & hiduke.Substring(5, 2) & hiduke.Substring(8, 2)
        ' Today minus (Filnos(venue) - 1) days. For example, Filnos = 3 gives the date two days
        ' before today. A venue whose Filnos is 0 gives tomorrow.
        hiduke2 = CStr(Today.AddDays(-Filnos(CInt(Val(Fbs))) + 1))
        hiduke2 = hiduke2.Substring(0, 4) & hiduke2.Substring(5, 2) & hiduke2.Substring(8, 2)
        WebBrowser1.Url = New Uri("http://www.mbrace.or.jp/od/O/" & Fbs & "/ON" & Frs & ".html")
        ' Pumps the message loop until the page reports Complete and not busy. Other UI events can
        ' run during this wait.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy
        On Error Resume Next
        Dim saimen(6) As Integer
        Dim ren31(56) As String
        Dim rkaime1(8) As String
        Dim ren10(60) As String
        Dim saimencode(8) As Integer
        ReDim r(15000)
        Dim rensan(1500) As String
        Dim ha(9) As Integer
        Dim haa(9) As Integer

        Filxt = "c:" & Module1.File1 & "kt.txt"

        Dim bsty(20) As String
        Dim ren100(72) As String
        Dim bsya(12) As String
        Dim bsyb(12) As String
        Dim fsbp11k(9) As System.Int64
        Dim rsfs As System.IO.StreamReader
        rsfs = New System.IO.StreamReader(Filxt, System.Text.Encoding.Default)
        Dim rwk As String
        Dim F1 As String
        rwk = RichTextBox1.Text
        Dim ri As Integer
        ri = 0

        Stx = 0
        Dim wk As String
        Stbm = 0
        Stby = 0

        ' The results are blanked before parsing, so a race that fails to parse leaves ren2 empty,
        ' and Button29_Click then skips it through its Len(ren2) = 4 test.
        ren3 = ""
        ren3h = ""
        ren3n = ""

        ren2 = ""
        ren3h = ""
        ren3n = ""

        ListBox3.Items.Clear()
        Stx = Len(rwk)
        ' Runs exactly once.
        For K = 1 To 1
            j = 0
            j2 = 0
            For i = 1 To Stx

                F = rwk
                ' Stby keeps the 1-based position of the latest '>'. Used as a 0-based index, that
                ' is the first character after it.
                If F.Substring(i - 1, 1) = ">" Then
                    Stby = i


                End If
                ' Each '<' ends a text run. For "<td>12</td>", '>' is at 4 and '<' at 7, so
                ' Substring(4, 7 - 4 - 1) gives "12".
                If F.Substring(i - 1, 1) = "<" Then
                    Stbm = i

                    j = j + 1
                    r(j) = F.Substring(Stby, Stbm - Stby - 1)
                    ' j counts every run, but only runs that sort after a single space, which
                    ' excludes empty ones, are copied down to r(j2). So r is compacted from index
                    ' 1 and numbered the same way in ListBox3.
                    If r(j) > " " Then
                        j2 = j2 + 1
                        r(j2) = r(j)
                        ListBox3.Items.Add(j2 & " " & r(j2))
                    End If


                End If
            Next
        Next

        ' Searches the first 50 runs, and the last match wins. With no match, jx stays 0 and r(1)
        ' to r(3) are read instead.
        For k2 = 1 To 50
            If r(k2) = "２連単" Then
                jx = k2
            End If
        Next

        ' The three runs after the label are taken in order. The third is converted through Val.
        ren2 = r(jx + 1)
        ren2h = r(jx + 2)
        ren2n = Val(r(jx + 3))

        renban2 = ren2
        renban2h = ren2h
        renban2n = ren2n

        ' This search covers only runs 30 to 50 and stops at the first match, so the earlier jx is
        ' kept if nothing is found.
        For k3 = 30 To 50
            If r(k3) = "３連単" Then
                jx = k3
                Exit For
            End If
        Next
        ren3 = r(jx + 1)
        ren3h = r(jx + 2)
        ren3n = Val(r(jx + 3))

        renban3 = ren3
        renban3h = ren3h
        renban3n = ren3n
        Dim rsfjn As String

        rsfjn = ren3.Substring(0, 5)
        For k = 1 To 6

            lkeka(k).ForeColor = Color.Black
            lkeka(k).BackColor = Color.White
            If rsfjn = lkeka(k).Text Then
            End If
        Next

        ' Labels are updated only for a six-character ren3. The first three characters of ren2 are
        ' matched against lbst210 and lkaime, and the first five of ren3 against lbst10. Each
        ' match is painted red with white text.
        If Len(ren3) = 6 Then

            Label435.Text = ren2 & "  " & ren2h & "  " & ren2n
            Label436.Text = ren3 & "  " & ren3h & "  " & ren3n
            For k = 1 To 12
                If ren2.Substring(0, 3) = lbst210(k).Text Then
                    lbst210(k).BackColor = Color.Red
                    lbst210(k).ForeColor = Color.White
                End If
                If ren3.Substring(0, 5) = lbst10(k).Text Then
                    lbst10(k).BackColor = Color.Red
                    lbst10(k).ForeColor = Color.White
                End If
            Next
            For k = 1 To 6
                If lkaime(k).Text = ren2.Substring(0, 3) Then
                    lkaime(k).BackColor = Color.Red
                    lkaime(k).ForeColor = Color.White
                End If
            Next
        End If
        rsfs.Close()
    End Sub
    ''' <summary>
    ''' Reads rtm.txx, sorts its lines by their first five characters, and rewrites the full-width
    ''' hour and minute digits as ASCII "HH:mm". The result is saved to rtm.txt, which
    ''' Button30_Click and Button36_Click read with Substring(0, 5) as the start time.
    ''' </summary>
    Public Sub 早見2()
        On Error Resume Next
        Dim r(300) As String
        Dim irx As Integer
        Dim I1 As Integer
        Dim IL As Integer

        Dim i As Integer '//カウンター
        Dim j As Integer
        Dim j2 As Integer
        Dim sk As Integer
        Dim Fname As String
        Dim Fx As String
        Dim F4 As String 'データ
        Dim F1 As String
        Dim F2 As String
        Dim F3 As Integer

        Dim rsfs As System.IO.StreamReader
        Dim ws As String
        Dim F As Integer
        Dim rssort(300) As String
        Dim rwk As Single
        Dim r2(300) As String
        Dim w As Boolean
        Dim wk As String
        Dim ls1 As String
        Dim w1 As String
        Fname = "c:" & Module1.File1 & "rtm.txx"
        F = FreeFile()
        FileOpen(F, Fname, OpenMode.Input, OpenAccess.[Default])
        ' Lines are stored from index 1, and F3 ends as the line count. r2 has room for 300 lines.
        Do While Not EOF(F)
            Fx = LineInput(F)
            F3 += 1
            Trace.WriteLine(Fx)
            r2(F3) = Fx
        Loop
        FileClose(F)

        ' Exchange sort, ascending. Full-width digits have consecutive code points, so comparing
        ' the fixed-format time prefixes as strings orders them by time.
        For ij = 1 To F3
            For ij2 = ij + 1 To F3
                If r2(ij).Substring(0, 5) > r2(ij2).Substring(0, 5) Then
                    w1 = r2(ij)
                    r2(ij) = r2(ij2)
                    r2(ij2) = w1
                End If
            Next
        Next

        Dim rjfikan1, rjfnow1 As String
        Dim tpan1, vcise1, touhyou1 As String
        Dim F1b, F1c, F1d, F1e As String

        rjfnow1 = Format(Now(), "HH:mm")
        F1b = ""
        F1c = ""
        F1d = ""
        ' Only hours 08 to 22 are recognised. F1b, F1c and F1d are not reset per line, so an
        ' unrecognised character keeps the value from the previous line.
        For I = 1 To F3
            If r2(I).Substring(0, 2) = "０８" Then
                F1b = "08"
            End If
            If r2(I).Substring(0, 2) = "０９" Then
                F1b = "09"
            End If
            If r2(I).Substring(0, 2) = "１０" Then
                F1b = "10"
            End If
            If r2(I).Substring(0, 2) = "１１" Then
                F1b = "11"
            End If
            If r2(I).Substring(0, 2) = "１２" Then
                F1b = "12"
            End If
            If r2(I).Substring(0, 2) = "１３" Then
                F1b = "13"
            End If
            If r2(I).Substring(0, 2) = "１４" Then
                F1b = "14"
            End If
            If r2(I).Substring(0, 2) = "１５" Then
                F1b = "15"
            End If
            If r2(I).Substring(0, 2) = "１６" Then
                F1b = "16"
            End If
            If r2(I).Substring(0, 2) = "１７" Then
                F1b = "17"
            End If
            If r2(I).Substring(0, 2) = "１８" Then
                F1b = "18"
            End If
            If r2(I).Substring(0, 2) = "１９" Then
                F1b = "19"
            End If
            If r2(I).Substring(0, 2) = "２０" Then
                F1b = "20"
            End If
            If r2(I).Substring(0, 2) = "２１" Then
                F1b = "21"
            End If
            If r2(I).Substring(0, 2) = "２２" Then
                F1b = "22"
            End If

            If r2(I).Substring(3, 1) = "０" Then
                F1c = "0"
            End If
            If r2(I).Substring(3, 1) = "１" Then
                F1c = "1"
            End If
            If r2(I).Substring(3, 1) = "２" Then
                F1c = "2"
            End If
            If r2(I).Substring(3, 1) = "３" Then
                F1c = "3"
            End If
            If r2(I).Substring(3, 1) = "４" Then
                F1c = "4"
            End If
            If r2(I).Substring(3, 1) = "５" Then
                F1c = "5"
            End If
            If r2(I).Substring(3, 1) = "６" Then
                F1c = "6"
            End If
            If r2(I).Substring(3, 1) = "７" Then
                F1c = "7"
            End If
            If r2(I).Substring(3, 1) = "８" Then
                F1c = "8"
            End If
            If r2(I).Substring(3, 1) = "９" Then
                F1c = "9"
            End If

            If r2(I).Substring(4, 1) = "０" Then
                F1d = "0"
            End If
            If r2(I).Substring(4, 1) = "１" Then
                F1d = "1"
            End If
            If r2(I).Substring(4, 1) = "２" Then
                F1d = "2"
            End If
            If r2(I).Substring(4, 1) = "３" Then
                F1d = "3"
            End If
            If r2(I).Substring(4, 1) = "４" Then
                F1d = "4"
            End If
            If r2(I).Substring(4, 1) = "５" Then
                F1d = "5"
            End If
            If r2(I).Substring(4, 1) = "６" Then
                F1d = "6"
            End If
            If r2(I).Substring(4, 1) = "７" Then
                F1d = "7"
            End If
            If r2(I).Substring(4, 1) = "８" Then
                F1d = "8"
            End If
            If r2(I).Substring(4, 1) = "９" Then
                F1d = "9"
            End If

            Dim tpan As String
            ' For example, "１４", "３" and "５" become "14:35". Character 5 is dropped and everything
            ' from index 6 on is kept unchanged.
            r2(I) = F1b & ":" & F1c & F1d & r2(I).Substring(6)


        Next

        For I = 1 To F3
            If rjfnow1 < r2(I).Substring(0, 5) Then
            End If
        Next

        Fname = "c:" & Module1.File1 & "rtm.txt"

        F = FreeFile()
        ' Output mode replaces the previous rtm.txt. Print followed by PrintLine("") ends each
        ' line with a newline.
        FileOpen(F, Fname, OpenMode.Output, OpenAccess.[Default])

        For iq = 1 To F3

            Print(F, r2(iq))
            PrintLine(F, "")
        Next

        FileClose(F)
    End Sub
    ''' <summary>
    ''' Downloads the archive named "b" plus today's yyMMdd plus ".lzh" into the folder "c:" &amp;
    ''' File1. It then extracts it in place through Unlha, with the command "e &lt;archive&gt;
    ''' &lt;folder&gt;" and a 256-character reply buffer.
    ''' </summary>
    Public Sub 日付()
        On Error Resume Next
        Dim d As DateTime = DateTime.Now
        Filx = d.ToString("yyMMdd")
        Dim dx As String = d.ToString("yyMM")
        Dim d2 As String = d.ToString("yyyy年MM月dd日 (dddd) tt hh時mm分ss秒")
        Dim C As String
        Dim F As String
        Dim wc As New System.Net.WebClient

        C = "c:" & Module1.File1

        Dim Mywb As String

        Mywb = "b" & Filx & ".lzh"

        Dim itigyou As String

        itigyou = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)


        wc.DownloadFile("http://www1.mbrace.or.jp/od2/B/20" & dx & "/" & Mywb, "c:" & Module1.File1 & Mywb)
        wc.Dispose()
        ' Because of On Error Resume Next, a failed download falls through to this check, which
        ' stops before extraction.
        If Err.Number <> 0 Then Exit Sub

        Dim s As New String(" "c, 256)
        F = "e " & C & Mywb & " c:" & Module1.File1
        Unlha(Handle, F, s, 256)


    End Sub
    ''' <summary>
    ''' Same steps as 日付, but Filx and the archive name use tomorrow's date, Today.AddDays(1).
    ''' </summary>
    Public Sub 前日日付()
        On Error Resume Next
        Dim d As DateTime = Today.AddDays(1)
        Filx = d.ToString("yyMMdd")
        Dim dx As String = d.ToString("yyMM")
        Dim d2 As String = d.ToString("yyyy年MM月dd日 (dddd) tt hh時mm分ss秒")
        Dim C As String
        Dim F As String
        Dim wc As New System.Net.WebClient
        C = "c:" & Module1.File1

        Dim Mywb As String

        Mywb = "b" & Filx & ".lzh"
        Dim itigyou As String

        itigyou = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

        wc.DownloadFile("http://www1.mbrace.or.jp/od2/B/20" & dx & "/" & Mywb, "c:" & Module1.File1 & Mywb)
        wc.Dispose()
        If Err.Number <> 0 Then Exit Sub

        Dim s As New String(" "c, 256)
        F = "e " & C & Mywb & " c:" & Module1.File1
        Unlha(Handle, F, s, 256)


    End Sub
    ''' <summary>
    ''' Maps venue codes 1 to 24 to names and shows the name for Fbs in Label76. Two-character names
    ''' are padded with the ideographic space U+3000 so that every entry is three characters wide.
    ''' </summary>
    Public Sub 競艇場()
        Dim basho(24) As String
        basho(1) = "桐" & ChrW(&H3000) & "生" : basho(2) = "戸" & ChrW(&H3000) & "田" : basho(3) = "江戸川" : basho(4) = "平和島" : basho(5) = "多摩川"
        basho(6) = "浜名湖" : basho(7) = "蒲" & ChrW(&H3000) & "郡" : basho(8) = "常" & ChrW(&H3000) & "滑" : basho(9) = ChrW(&H3000) & "津" & ChrW(&H3000)
        basho(10) = "三" & ChrW(&H3000) & "国" : basho(11) = "琵琶湖" : basho(12) = "住之江" : basho(13) = "尼" & ChrW(&H3000) & "崎" : basho(14) = "鳴" & ChrW(&H3000) & "門"
        basho(15) = "丸" & ChrW(&H3000) & "亀" : basho(16) = "児" & ChrW(&H3000) & "島" : basho(17) = "宮" & ChrW(&H3000) & "島" : basho(18) = "徳" & ChrW(&H3000) & "山"
        basho(19) = "下" & ChrW(&H3000) & "関" : basho(20) = "若" & ChrW(&H3000) & "松" : basho(21) = "芦" & ChrW(&H3000) & "屋" : basho(22) = "福" & ChrW(&H3000) & "岡"
        basho(23) = "唐" & ChrW(&H3000) & "津" : basho(24) = "大" & ChrW(&H3000) & "村"
        ' Fbs is a string such as "05", which is converted implicitly to index 5.
        Label76.Text = basho(Fbs)
    End Sub
End Class
