Imports System.Net
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Parses the day's text file for every venue in it. It fills the shared arrays t, Rsn and
    ''' nitx, writes a venue summary to bfil.txt and a race list to rtm.txx, and sets no and Filnos
    ''' for each venue code it finds.
    ''' </summary>
    Sub ファイル読む()

        On Error Resume Next

        Dim i As Integer, j As Integer, k As Integer
        ListBox5.Items.Clear()
        Dim fx(25) As String
        Dim tx() As String
        Dim tx2() As String
        Dim tx3(240) As String
        Dim rsx(25, 500) As String
        Dim rtx As String
        Dim rno(25) As String
        Dim n As Integer, m As Integer
        Dim txb As String
        Dim maxj1 As Integer, maxj11 As Integer

        ReDim tx(30)
        ReDim tx2(300)
        fx(1) = "桐　生"
        fx(2) = "戸　田"
        fx(3) = "江戸川"
        fx(4) = "平和島"
        fx(5) = "多摩川"
        fx(6) = "浜名湖"
        fx(7) = "蒲　郡"
        fx(8) = "常　滑"
        fx(9) = "　津　"
        fx(10) = "三　国"
        fx(11) = "琵琶湖"
        fx(12) = "住之江"
        fx(13) = "尼　崎"
        fx(14) = "鳴　門"
        fx(15) = "丸　亀"
        fx(16) = "児　島"
        fx(17) = "宮　島"
        fx(18) = "徳　山"
        fx(19) = "下　関"
        fx(20) = "若　松"
        fx(21) = "芦　屋"
        fx(22) = "福　岡"
        fx(23) = "唐　津"
        fx(24) = "大　村"

        Dim files As String
        Dim Filenos As Integer


        ' The name comes from Filx, which ダウン2 sets to today's "yyMMdd". If the file is missing,
        ' the method returns with ListBox5 already cleared and nothing else changed.
        If System.IO.File.Exists("c:" & File1 & "b" & Filx & ".txt") = False Then
            Exit Sub
        End If

        files = "c:" & File1 & "b" & Filx & ".txt"

        Filenos = FreeFile()

        FileOpen(Filenos, files, OpenMode.Input)

        ' Lines are stored in t from index 1, because i starts at 0, so t(1) to t(i) hold the
        ' whole file.
        Do Until EOF(Filenos)

            txb = LineInput(Filenos)
            i = i + 1
            Trace.WriteLine(txb)
            t(i) = txb

        Loop

        FileClose(Filenos)

        For j = 1 To i

            If Len(t(j)) >= 5 Then
                ' A line with "BBGN" in characters 2 to 5 opens a venue block. Its first two
                ' characters are the venue code that is kept in k for all the lines that follow.
                If t(j).Substring(2, 4) = "BBGN" Then
                    n = n + 1
                    m = 0
                    ' rno(n) is taken only when the next line is longer than five characters;
                    ' otherwise it stays unset.
                    If Len(t(j + 1)) > 5 Then
                        rno(n) = t(j + 1).Substring(6, 3)
                    End If
                    ' Fields are read at fixed offsets from the header line, one line and seven
                    ' lines below it.
                    tx(n) = t(j + 7).Substring(3, 4)
                    k = CInt(t(j).Substring(0, 2))
                    ' The layout is a 2-character venue code, a 3-character rno, a space, then the
                    ' 4-character tx. Code "03" with rno "ABC" and tx "WXYZ" gives "03ABC WXYZ".
                    tx3(n) = t(j).Substring(0, 2) & rno(n) & " " & tx(n)
                    ' Character 2 of tx is the same character that the last loop reads at index 8
                    ' of tx3.
                    nitx(k) = tx(n).Substring(2, 1)
                End If
            End If

            ' Every line, the header included, is filed under the current venue k. Lines before
            ' the first header go under venue 0.
            m = m + 1
            rsx(k, m) = t(j)

            '１Ｒ
            If Len(t(j)) >= 2 Then
                Dim roo As String
                ' The venue number is padded to two digits after a space: k=3 gives " 03", while
                ' k=12 gives " 12".
                If k < 10 Then
                    roo = " 0"
                Else
                    roo = " "
                End If
                ' Rsn(k, race) keeps the index in t of that race's line, which 固定 uses to look the
                ' text up again. The list entry is the line's last six characters, then the venue
                ' and race, e.g. k=3 race 1 appends " 03# 01R".
                If t(j).Substring(0, 3) = "　１Ｒ" Then
                    Rsn(k, 1) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "01R"
                End If
                '２Ｒ
                If t(j).Substring(0, 3) = "　２Ｒ" Then
                    Rsn(k, 2) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "02R"
                End If
                '３Ｒ
                If t(j).Substring(0, 3) = "　３Ｒ" Then
                    Rsn(k, 3) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "03R"
                End If
                '４Ｒ
                If t(j).Substring(0, 3) = "　４Ｒ" Then
                    Rsn(k, 4) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "04R"
                End If
                '５Ｒ
                If t(j).Substring(0, 3) = "　５Ｒ" Then
                    Rsn(k, 5) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "05R"
                End If
                '６Ｒ
                If t(j).Substring(0, 3) = "　６Ｒ" Then
                    Rsn(k, 6) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "06R"
                End If
                '７Ｒ
                If t(j).Substring(0, 3) = "　７Ｒ" Then
                    Rsn(k, 7) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "07R"
                End If
                '８Ｒ
                If t(j).Substring(0, 3) = "　８Ｒ" Then
                    Rsn(k, 8) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "08R"
                End If
                '９Ｒ
                If t(j).Substring(0, 3) = "　９Ｒ" Then
                    Rsn(k, 9) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "09R"
                End If
                '10
                If t(j).Substring(0, 3) = "１０Ｒ" Then
                    Rsn(k, 10) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "10R"
                End If
                '11
                If t(j).Substring(0, 3) = "１１Ｒ" Then
                    Rsn(k, 11) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "11R"
                End If
                '12
                If t(j).Substring(0, 3) = "１２Ｒ" Then
                    Rsn(k, 12) = j
                    maxj1 = Len(t(j))
                    maxj11 = maxj11 + 1
                    tx2(maxj11) = t(j).Substring(maxj1 - 6) & roo & k & "# " & "12R"
                End If

            End If

        Next

        '並び替え

        For j = 1 To n
            ' Comparing and swapping across all pairs sorts the entries in ascending string order.
            ' Since each entry starts with the two-digit code, venues end up in code order.
            For k = 1 To n
                If tx3(j) < tx3(k) Then
                    rtx = tx3(j)
                    tx3(j) = tx3(k)
                    tx3(k) = rtx
                End If
            Next k
        Next j

        For i = 1 To n
            ListBox5.Items.Add(tx3(i))
        Next i

        Filenos = FreeFile()
        ' 固定 reads this file back and takes the first two characters of each line as the venue
        ' code.
        files = "c:" & File1 & "bfil.txt"
        FileOpen(Filenos, files, OpenMode.Output)

        For j = 1 To n
            PrintLine(Filenos, tx3(j))
        Next j

        FileClose(Filenos)

        Filenos = FreeFile()

        ' One line is written for each race header found, in the order they appeared in the file.
        files = "c:" & File1 & "rtm.txx"
        FileOpen(Filenos, files, OpenMode.Output)

        For k = 1 To maxj11
            PrintLine(Filenos, tx2(k))
        Next k

        FileClose(Filenos)

        For j = 1 To n
            ' Index 8 is the third character of tx. A full-width digit from 1 to 7 becomes 0 to 6
            ' for that venue; any other character leaves no(bbs) as it was, but Filnos(bbs) still
            ' copies it.
            bbs = Val(tx3(j).Substring(0, 2))
            If tx3(j).Substring(8, 1) = "１" Then no(bbs) = 0
            If tx3(j).Substring(8, 1) = "２" Then no(bbs) = 1
            If tx3(j).Substring(8, 1) = "３" Then no(bbs) = 2
            If tx3(j).Substring(8, 1) = "４" Then no(bbs) = 3
            If tx3(j).Substring(8, 1) = "５" Then no(bbs) = 4
            If tx3(j).Substring(8, 1) = "６" Then no(bbs) = 5
            If tx3(j).Substring(8, 1) = "７" Then no(bbs) = 6
            Filnos(bbs) = no(bbs)
        Next j
    End Sub

    ''' <summary>
    ''' Catches up on the recorded days. Each of the past seven days newer than the last line of
    ''' kiroku.txt is downloaded and written through ダウン2 and 成績書く.
    ''' </summary>
    Sub 成績表1()

        On Error Resume Next

        Dim btamh(10) As String
        btamh(1) = Today.AddDays(-7)
        btamh(2) = Today.AddDays(-6)
        btamh(3) = Today.AddDays(-5)
        btamh(4) = Today.AddDays(-4)
        btamh(5) = Today.AddDays(-3)
        btamh(6) = Today.AddDays(-2)
        btamh(7) = Today.AddDays(-1)
        btamh(8) = Today.AddDays(0)
        ' The same fixed-position cut as in 前日予想1 turns the date strings into "yyMMdd" keys.
        ' btamh(1) is seven days ago and btamh(8) is today.
        For i As Integer = 1 To 8
            btamh(i) = btamh(i).Substring(2, 2) & btamh(i).Substring(5, 2) & btamh(i).Substring(8, 2)
        Next i

        Dim nk() As String
        ReDim nk(10)

        Dim nn As Integer

        If System.IO.File.Exists("c:" & File3 & "kiroku.txt") = True Then

            nn = 0

            Dim str1 As String
            str1 = "c:" & File3 & "kiroku.txt"

            Dim Filenos As Integer
            Filenos = FreeFile()

            FileOpen(Filenos, str1, OpenMode.Input)

            Do Until EOF(Filenos)

                Dim str2 As String
                str2 = LineInput(Filenos)
                nn = nn + 1
                Trace.WriteLine(str2)
                nk(nn) = str2

            Loop

            FileClose(Filenos)

        Else

            ' A missing kiroku.txt is created empty. nn stays 0, so nkx below comes from the unset
            ' nk(0).
            nn = 0

            Dim str1 As String
            str1 = "c:" & File3 & "kiroku.txt"

            Dim Filenos As Integer
            Filenos = FreeFile()
            FileOpen(Filenos, str1, OpenMode.Output)
            FileClose(Filenos)

        End If

        Dim nkx As String
        Dim nowt As String

        Dim nnn As Integer, nm As Integer

        ' The last line read is taken as the most recent day already recorded.
        nkx = nk(nn)
        nowt = Format(Now, "HH:mm")


        If btamh(8) = nkx Then
            Exit Sub
        End If

        ' An "HH:mm" time is at most "23:59", which is always less than "24:00". So nm is 7 and
        ' today, btamh(8), is never fetched here.
        If nowt < "24:00" Then
            nm = 7
        Else
            nm = 8
        End If

        For nnn = 1 To nm

            If nowt < "24:00" Then
                ' Keys are compared as numbers. A day is processed only if its yyMMdd value is
                ' larger than the last recorded one.
                If Val(nkx) < Val(btamh(nnn)) Then
                    filxk = btamh(nnn)
                    Form2.Label1.Text = "ただ今データ記録中" & filxk
                    Form2.Show()
                    ' filxk must be set before this call, since ダウン2 builds the archive name from
                    ' it.
                    Call ダウン2()
                    Call 成績書く()
                End If
            End If

        Next nnn

        ' Runs even when no day needed processing.
        Form2.Close()

    End Sub

    ''' <summary>
    ''' Downloads the archive for the day in filxk and extracts it into the File1 folder.
    ''' </summary>
    Sub ダウン2()
        On Error Resume Next
        ' This sets the Filx that ファイル読む uses for its file name, and it comes from dtNow, not
        ' filxk.
        Filx = dtNow.ToString("yyMMdd")
        Dim tstx As String = dtNow.ToString("yyMM")
        Dim files As String
        Dim mdw As New WebClient
        ' The first four characters of filxk ("yyMM") choose the month folder, with "20" put in
        ' front to make a four-digit year.
        tstx = filxk.Substring(0, 4)
        files = "k" & filxk & ".lzh"


        Dim mydoc As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        mdw.DownloadFile("http://www1.mbrace.or.jp/od2/K/20" & tstx & "/" & files, "c:" & File1 & files)
        mdw.Dispose()
        ' If the download raised an error, the method returns before trying to extract.
        If Err.Number <> 0 Then Exit Sub

        Dim c2 As String
        ' A 256-character buffer is passed with its size, for the extraction call's output text.
        Dim c1 As String = New String(" "c, 256)
        c2 = "e c:" & File1 & files & " c:" & File1

        ' The "e" command names the downloaded archive and then the target folder, so its files
        ' are extracted next to it.
        Unlha(Handle, c2, c1, 256)
    End Sub

End Class
