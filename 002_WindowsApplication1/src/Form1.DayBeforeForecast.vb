' Handles the main form's daily race work in four parts: an evening recording step that runs once
' per date, checked against a stamp in kiroku.txt; a reset that blanks and repositions the result
' labels and control arrays; a reader that takes forecast picks for the venue and race in Fbs and
' Frs; and a builder that lists races in start-time order and loads results for those already
' started. The routines pass data through form-level state instead of parameters: Fbs, Frs, the
' File1 and File3 path parts, and the label arrays. Every routine except クリス runs under On Error
' Resume Next, so a failing statement is skipped and execution goes on.
Imports System
Imports System.IO
Imports System.Diagnostics
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exits at once when the last line of kiroku.txt already equals today's date as yyMMdd.
    ''' Otherwise, after 21:00, it shows Form2 as a notice while ダウン2 and 成績書く run.
    ''' </summary>
    Sub 前日予想1()
        On Error Resume Next
        Dim hiduke(10) As String
        ' Today is converted to text with the current culture's date format. The substrings below
        ' expect a yyyy/MM/dd shape, taking the two-digit year at 2, the month at 5 and the day at
        ' 8, so yyyy/MM/dd becomes yyMMdd.
        hiduke(1) = Today.AddDays(0)
        Dim i As Integer
        For i = 1 To 1
            hiduke(i) = hiduke(i).Substring(2, 2) & hiduke(i).Substring(5, 2) & hiduke(i).Substring(8, 2)
        Next
        Dim kiroku(10) As String
        Dim s As Integer
        ' Lines are stored in kiroku(1..s), so kiroku(s) is the last line after the loop. A
        ' missing file is created empty and s stays 0, so re is kiroku(0), which is never filled
        ' and so never matches today's date.
        If System.IO.File.Exists("c:" & File3 & "kiroku.txt") Then
            s = 0
            Dim File1 As String = "c:" & File3 & "kiroku.txt"
            Dim Fiu As Integer = FreeFile()
            FileOpen(Fiu, File1, OpenMode.Input)
            Do Until EOF(Fiu)
                Dim FileData As String = LineInput(Fiu)
                s = s + 1
                Trace.WriteLine(FileData)
                kiroku(s) = FileData
            Loop
            FileClose(Fiu)
        Else
            s = 0
            Dim File1 As String = "c:" & File3 & "kiroku.txt"
            Dim Fiu As Integer = FreeFile()
            FileOpen(Fiu, File1, OpenMode.Output)
            FileClose(Fiu)
        End If
        Dim re As String = kiroku(s)
        ' HH:mm is zero-padded 24-hour time, so the plain string comparison with "21:00" follows
        ' clock order: "21:05" passes and "09:30" does not.
        Dim jikan As String = Format(Now, "HH:mm")
        If hiduke(1) = re Then Exit Sub
        ' The loop body runs once. Form2.Close after it runs whether or not recording took place.
        For s = 1 To 1
            If jikan > "21:00" Then
                filxk = hiduke(1)
                Form2.Label1.Text = "ただ今データ記録中" & filxk
                Form2.Show()
                ダウン2()
                成績書く()
            End If
        Next s
        Form2.Close()
    End Sub

    ''' <summary>
    ''' Returns the race display to a blank state. It empties label text, sets backgrounds to white
    ''' (Wheat for the lna3, lhtj, lhnj, lstim, lhstim and lsetm row) and moves bars and pictures
    ''' back to their start positions, without touching files or shared data.
    ''' </summary>
    Sub クリス()
        Dim i, s As Integer

        For s = 1 To 6
            lnk(s).Left = 77
        Next s
        Label608.Text = ""
        Label607.Text = ""

        Label477.Text = ""
        Label439.Text = ""
        Label438.Text = ""
        Label437.Text = ""

        Label619.Text = ""
        Label618.Text = ""
        Label617.Text = ""
        Label616.Text = ""
        Label614.Text = ""
        Label610.Text = ""
        PictureBox13.Left = 60
        PictureBox12.Left = 60
        PictureBox11.Left = 60
        PictureBox10.Left = 60
        PictureBox9.Left = 60
        PictureBox8.Left = 60

        For i = 1 To 6
            Label6.BackColor = Color.White
            Label5.BackColor = Color.White
            lhj3(i).BackColor = Color.White
            ltenj2(i).BackColor = Color.White
            lssu2(i).BackColor = Color.White
            lcsu2(i).BackColor = Color.White
            lhst1(i).BackColor = Color.White
            lhst2(i).BackColor = Color.White

            lfn(i).BackColor = Color.White
            lmo(i).BackColor = Color.White
            lfk(i).ForeColor = Color.Black
            lznt(i).BackColor = Color.White
            lfk(i).BackColor = Color.White
            ' The lt1 to lt3 arrays are indexed from 0, so i - 1 covers 0 to 5 while the other
            ' arrays here use 1 to 6.
            lt3(i - 1).BackColor = Color.White
            lt2(i - 1).BackColor = Color.White
            lt1(i - 1).BackColor = Color.White

            lsu(i).BackColor = Color.White
            lts(i).BackColor = Color.White
            lssu(i).BackColor = Color.White
            ltenj2(i).BackColor = Color.White
            ltenj2(i).Text = ""

        Next i

        For s = 1 To 6
            ltu1(s).Text = ""
            ltu2(s).Text = ""
            ltu3(s).Text = ""
            ltu4(s).Text = ""
            ltu5(s).Text = ""
            ltu6(s).Text = ""
            ltu7(s).Text = ""
            ltu8(s).Text = ""
            ltu9(s).Text = ""
            ltu10(s).Text = ""
            ltu11(s).Text = ""
            ltu12(s).Text = ""
            ltu1(s).BackColor = Color.White
            ltu2(s).BackColor = Color.White
            ltu3(s).BackColor = Color.White
            ltu4(s).BackColor = Color.White
            ltu5(s).BackColor = Color.White
            ltu6(s).BackColor = Color.White
            ltu7(s).BackColor = Color.White
            ltu8(s).BackColor = Color.White
            ltu9(s).BackColor = Color.White
            ltu10(s).BackColor = Color.White
            ltu11(s).BackColor = Color.White
            ltu12(s).BackColor = Color.White


        Next s

        Label935.Text = ""
        Label936.Text = ""
        For s = 1 To 6
            lzns(s).Text = ""
            lznc(s).Text = ""
            lznt(s).Text = ""
            ldm(s).Text = ""
            lna(s).BackColor = Color.White
            lcns(s).Text = ""
            lcnc(s).Text = ""
            ltenj(s).Text = ""

        Next s

        For s = 1 To 3
        Next s

        For s = 1 To 30
            loz2(s).Text = ""
            loz2h(s).Text = ""

        Next s

        ' These arrays use indexes 0 to 9, ten slots each.
        For s = 0 To 9
            lc1(s).Text = ""
            lc2(s).Text = ""
            lc3(s).Text = ""
            lc4(s).Text = ""
            lc5(s).Text = ""
            lc6(s).Text = ""
            lj1(s).Text = ""
            lj2(s).Text = ""
            lj3(s).Text = ""
            lj4(s).Text = ""
            lj5(s).Text = ""
            lj6(s).Text = ""
            ls1(s).Text = ""
            ls2(s).Text = ""
            ls3(s).Text = ""
            ls4(s).Text = ""
            ls5(s).Text = ""
            ls6(s).Text = ""
        Next s

        For s = 0 To 5
            lb1(s).Text = ""
            lb2(s).Text = ""
            lb3(s).Text = ""
            lt1(s).Text = ""
            lt2(s).Text = ""
            lt3(s).Text = ""
        Next s

        For s = 1 To 6
            ldm(s).Text = ""
            lsu(s).Text = ""
            lssu(s).Text = ""
            lts(s).Text = ""
            lmo(s).Text = ""
            lfn(s).Text = ""
            lna(s).Text = ""
            lse(s).Text = ""
            lna2(s).Text = ""

        Next s

        For s = 0 To 5
            lst(s).Text = ""
            ltt(s).Text = ""
        Next s

        For s = 1 To 6
            lna(s).Text = ""
            lsu(s).Text = ""
            lna(s).Text = ""
            lts(s).Text = ""
            lmo(s).Text = ""
            lse(s).Text = ""
            lna2(s).Text = ""
            lfn(s).Text = ""
            lhy(s).Text = ""
        Next s

        Label435.Text = ""
        Label436.Text = ""
        Label387.Text = ""

        Label429.Text = ""
        Label430.Text = ""
        Label431.Text = ""
        Label432.Text = ""
        Label433.Text = ""
        Label423.Text = ""

        Label357.Text = ""
        Label308.Text = ""
        Label152.Text = ""
        Label139.Text = ""
        Label127.Text = ""


        For s = 1 To 12
            latmk1(s).Text = ""
            lozk2(s).Text = ""
            latmk2(s).Text = ""
            latmk1(s).Text = ""
            lozk1(s).Text = ""
            lp(s).Text = ""
            latr(1).Text = ""
            lc(s).Text = ""
        Next s
        For s = 1 To 3
            latmo(s).Text = ""
            latm(s).Text = ""
        Next s
        For s = 1 To 6
            lna3(s).Text = ""
            lhtj(s).Text = ""
            lhnj(s).Text = ""
            lstim(s).Text = ""
            lhstim(s).Text = ""
            lsetm(s).Text = ""
            lna3(s).BackColor = Color.Wheat
            lhtj(s).BackColor = Color.Wheat
            lstim(s).BackColor = Color.Wheat
            lhstim(s).BackColor = Color.Wheat
            lsetm(s).BackColor = Color.Wheat
            lhnj(s).BackColor = Color.Wheat
        Next s
        Label945.Text = ""
        Label652.Text = ""
        Label6.Text = ""
        Label5.Text = ""
        Label1.Text = ""
        Label22.Text = ""
        Label21.Text = ""
        Label20.Text = ""
        ListBox6.Items.Clear()
        ListBox7.Items.Clear()
        For s = 1 To 6
            ltenj(s).BackColor = Color.White
            lcns(s).BackColor = Color.White
        Next s
        For s = 1 To 6
            ' Collapses the bar controls: lgg gets zero width and lgf moves to the left edge.
            ' Below, Label899 to Label903 get a 10-pixel width at left 424.
            lgg(s).Width = 0
            lgf(s).Left = 0
        Next s
        Label903.Width = 10
        Label903.Left = 424
        Label902.Width = 10
        Label902.Left = 424
        Label901.Width = 10
        Label901.Left = 424
        Label900.Width = 10
        Label900.Left = 424
        Label899.Width = 10
        Label899.Left = 424
    End Sub
    ''' <summary>
    ''' Fills ten labels with forecast picks for the race in Fbs and Frs. It navigates WebBrowser1
    ''' to today's boatrace.jp forecast page and waits for the load, but the picks are parsed from
    ''' the text in RichTextBox1.
    ''' </summary>
    Sub web予想()
        On Error Resume Next

        Dim hidukeh As Date
        hidukeh = DateTime.Now()
        Dim hiduke As String
        hiduke = hidukeh.ToString("yyyyMMdd")

        ' The labels are cleared first, so an early exit leaves them blank instead of showing the
        ' previous race's picks.
        Label558.Text = ""
        Label559.Text = ""
        Label561.Text = ""
        Label560.Text = ""
        Label566.Text = ""
        Label565.Text = ""
        Label568.Text = ""
        Label563.Text = ""
        Label562.Text = ""
        Label567.Text = ""
        Label573.Text = Fbs
        Label572.Text = Frs

        Dim Filekt As String
        Dim curRowIndex As String = ""
        Dim selString As String = ""
        Dim r As System.Windows.Forms.WebBrowser = WebBrowser1
        ' The race number from Frs passes through Val, which drops a leading zero ("05" becomes
        ' 5). Fbs is sent unchanged as the venue code, and hd is today as yyyyMMdd.
        r.Url = New System.Uri("http://www.boatrace.jp/owpc/pc/race/pcexpect?rno=" & Val(Frs) & "&jcd=" & Fbs & "&hd=" & hiduke)

        ' DoEvents keeps the UI processing messages while the page loads. The loop ends only when
        ' the document is Complete and IsBusy is False.
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And WebBrowser1.IsBusy = False

        On Error Resume Next
        Dim S, i, s2, s3 As Integer
        Dim shiki(6) As Integer
        Dim File2(56) As String
        Dim File8(8) As String
        Dim File9(60) As String
        Dim sime(8) As Integer
        Dim File4(15000) As String
        Dim File5(1500) As String
        Dim nusu(9) As Integer
        Dim sime2(9) As Integer
        Filekt = "c:" & File1 & "kt.txt"
        Dim File6(20) As String
        Dim File7(72) As String
        Dim File10(12) As String
        Dim File11(12) As String
        Dim num(9) As Long

        Dim sr As New IO.StreamReader(Filekt, System.Text.Encoding.Default)
        sr.Close()
        Dim str As String = RichTextBox1.Text
        Dim rpt As Integer = 0
        Dim hojyo As String = 0
        Dim gyo1 As Integer = 0
        Dim gyo2 As Integer = 0
        ' Text under 3000 characters ends the routine with the labels still blank.
        hojyo = Len(str)
        For s = 1 To 1
            Dim aikoumoku As Integer = 0
            Dim jyou As Integer = 0
            If hojyo < 3000 Then
                Exit Sub
            End If
            ' Scans 1-based positions 10000 to 51000 and keeps the position of the last '>' in
            ' gyo1; at each '<', the text since that '>' becomes an item. With '>' at 100 and '<'
            ' at 105, Substring(100, 4) takes 0-based characters 100 to 103, which are the four
            ' characters between the brackets.
            For i = 10000 To 51000
                Dim srm As String
                srm = str
                If srm.Substring(i - 1, 1) = ">" Then
                    gyo1 = i
                End If
                If srm.Substring(i - 1, 1) = "<" Then
                    gyo2 = i
                    aikoumoku = aikoumoku + 1
                    File4(aikoumoku) = srm.Substring(gyo1, gyo2 - gyo1 - 1)
                    ' Only items that compare above a single space are kept, and they are packed
                    ' to the front, so File4(1..jyou) holds the non-blank items in page order.
                    ' Because jyou never exceeds aikoumoku, packing only overwrites slots that
                    ' have already been read.
                    If File4(aikoumoku) > " " Then
                        jyou = jyou + 1
                        File4(jyou) = File4(aikoumoku)
                    End If

                End If

            Next i
        Next s


        Dim j As Integer
        Dim hantei1 As Integer
        ' The heading is searched for only among items 100 to 120. If it is absent, hantei1 stays
        ' 0 and the picks come from items 1 to 26.
        For j = 100 To 120
            If File4(j) = "予想フォーカス" Then
                hantei1 = j
                Exit For
            End If
        Next


        Dim tensuu(12)

        ' The 26 items after the heading are grouped in order: two pairs joined with "=", two
        ' pairs joined with "-", then six triples joined with "-". For example, items "1" and "2"
        ' give "1=2", and "1", "2", "3" give "1-2-3".
        tensuu(1) = File4(hantei1 + 1) & "=" & File4(hantei1 + 2)
        tensuu(2) = File4(hantei1 + 3) & "=" & File4(hantei1 + 4)
        tensuu(3) = File4(hantei1 + 5) & "-" & File4(hantei1 + 6)
        tensuu(4) = File4(hantei1 + 7) & "-" & File4(hantei1 + 8)
        tensuu(5) = File4(hantei1 + 9) & "-" & File4(hantei1 + 10) & "-" & File4(hantei1 + 11)
        tensuu(6) = File4(hantei1 + 12) & "-" & File4(hantei1 + 13) & "-" & File4(hantei1 + 14)
        tensuu(7) = File4(hantei1 + 15) & "-" & File4(hantei1 + 16) & "-" & File4(hantei1 + 17)
        tensuu(8) = File4(hantei1 + 18) & "-" & File4(hantei1 + 19) & "-" & File4(hantei1 + 20)
        tensuu(9) = File4(hantei1 + 21) & "-" & File4(hantei1 + 22) & "-" & File4(hantei1 + 23)
        tensuu(10) = File4(hantei1 + 24) & "-" & File4(hantei1 + 25) & "-" & File4(hantei1 + 26)

        Label558.Text = tensuu(1)
        Label559.Text = tensuu(2)
        Label561.Text = tensuu(3)
        Label560.Text = tensuu(4)
        Label566.Text = tensuu(5)
        Label565.Text = tensuu(6)
        Label568.Text = tensuu(7)
        Label563.Text = tensuu(8)
        Label562.Text = tensuu(9)
        Label567.Text = tensuu(10)

    End Sub
    ''' <summary>
    ''' Builds ListBox4 from the venues in bfil.txt. For each venue and each race 1 to 12 whose
    ''' t(Rsn(...)) text contains 進入, it finds the start time in rtm.txt, sorts the entries by time
    ''' and loads results for races already started. It does nothing while pass is 0 and ends by
    ''' calling 記録2.
    ''' </summary>
    Sub 固定()
        On Error Resume Next

        If pass = 0 Then
            Exit Sub
        End If
        Dim idousyori As Integer
        Dim nusu As Integer
        Dim sime As Integer
        Dim i, s, s3 As Integer
        Dim ren2n1, ren2n2, ren2n3, ren2nz As Integer
        Dim hensuu As String
        Dim Fiu As Integer
        Dim FileData As String
        Dim FileData1(20) As String
        Dim FileData2(50) As String
        Dim Fss(500) As String
        Dim Frt(500) As String
        Dim FilePath As String
        Dim jikann As String
        Dim hyouzi As Integer
        Dim hh As Date = DateTime.Now
        jikann = hh.ToString("HH:mm")
        ListBox4.Items.Clear()
        Dim vtu As String = ""
        FilePath = "c:" & File1 & "bfil.txt"
        Dim kaisuu As Integer
        kaisuu = 0
        Fiu = FreeFile()
        ' bfil.txt lines go to Fss(1..kaisuu), and only the first two characters, the venue code,
        ' are used.
        FileOpen(Fiu, FilePath, OpenMode.Input)
        Do Until EOF(Fiu)
            FileData = LineInput(Fiu)
            kaisuu = kaisuu + 1
            Trace.WriteLine(FileData)
            Fss(kaisuu) = FileData
        Loop
        FileClose(Fiu)
        Fiu = FreeFile()

        Dim kaisuu3 As Integer
        kaisuu3 = 0
        FilePath = "c:" & File1 & "rtm.txt"
        ' rtm.txt lines go to Frt(1..kaisuu3). The match below reads the time from characters 0-4,
        ' the venue from 6-7 and the race from 10-11.
        FileOpen(Fiu, FilePath, OpenMode.Input)
        Do Until EOF(Fiu)
            FileData = LineInput(Fiu)
            kaisuu3 = kaisuu3 + 1
            Trace.WriteLine(FileData)
            Frt(kaisuu3) = FileData
        Loop
        FileClose(Fiu)
        Fiu = FreeFile()

        Dim mojiiro As String
        Dim hyouzi2 As String
        Dim mot As Integer
        Dim mok As String
        Dim rensyou As String
        mojiiro = "固定"
        For i = 1 To kaisuu
            rensyou = Fss(i).Substring(0, 2)
            For s = 1 To 12
                ' mok holds the race number as text. Once the entry check passes it is
                ' zero-padded, so race 7 becomes "07" to match rtm.txt's two-character race field.
                mok = s
                mot = Rsn(Val(rensyou), Val(mok))
                Dim se As Long
                se = t(mot).IndexOf("進入")
                If se >= 0 Then
                    If Val(mok) < 10 Then
                        mok = "0" & mok
                    End If
                    vtu = ""
                    ' Every rtm.txt line is checked, so if a venue and race appear twice the last
                    ' match's time is used. With no match vtu stays empty and the race is left
                    ' out.
                    For s3 = 1 To kaisuu3
                        If Frt(s3).Substring(6, 2) = rensyou And Frt(s3).Substring(10, 2) = mok Then
                            vtu = Frt(s3).Substring(0, 5)
                        End If
                    Next
                    If vtu <> "" Then
                        nusu = nusu + 1
                        sime = sime + 1
                        If sime > UBound(FileData1) Then ReDim Preserve FileData1(sime)
                        ' The layout is "HH:mm VV# RR" followed by the text. The time is in
                        ' characters 0-4, the venue in 6-7 and the race in 10-11, which the
                        ' substrings below rely on. FileData1 grows as entries are added.
                        FileData1(sime) = vtu & " " & rensyou & "# " & mok & "　" & t(mot)
                    End If

                End If
            Next
        Next
        ' Swaps whenever entry idousyori is earlier than entry s3, over every pair; this full
        ' double loop leaves FileData1(1..nusu) in ascending start-time order. Zero-padded HH:mm
        ' strings compare in clock order, so "09:50" sorts before "10:15".
        For idousyori = 1 To nusu
            For s3 = 1 To nusu
                If FileData1(idousyori).Substring(0, 5) < FileData1(s3).Substring(0, 5) Then
                    hensuu = FileData1(idousyori)
                    FileData1(idousyori) = FileData1(s3)
                    FileData1(s3) = hensuu
                End If

            Next
        Next
        For idousyori = 1 To nusu
            ' Races that started before now have results loaded. Later races are listed with only
            ' the 13-character head: 12 characters of time, venue and race, plus the full-width
            ' space.
            If jikann > FileData1(idousyori).Substring(0, 5) Then
                rensyou = FileData1(idousyori).Substring(6, 2)
                mok = FileData1(idousyori).Substring(10, 2)
                ' Fbs and Frs, shown in Label1271 and Label1269, are set before レース結果0 runs. The
                ' ren2, ren2h, ren2n, ren3, ren3h and ren3n values as they stand after the call
                ' are appended, padded to fixed widths so the columns line up.
                Fbs = rensyou
                Frs = mok
                Label1271.Text = Fbs
                Label1269.Text = Frs
                レース結果0()


                ListBox4.Items.Add(FileData1(idousyori).Substring(0, 13) & ren2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(6) & ren3.PadLeft(7) & ren3h.PadLeft(7) & ren3n.PadLeft(7))
            Else
                ListBox4.Items.Add(FileData1(idousyori).Substring(0, 13))

            End If
            ' Counts ren2n as 1, 2, 3 or 4 and above for every listed entry, using whatever value
            ' ren2n holds whether or not レース結果0 ran for that entry.
            If Val(ren2n) = 1 Then
                ren2n1 = ren2n1 + 1
            End If
            If Val(ren2n) = 2 Then
                ren2n2 = ren2n2 + 1
            End If
            If Val(ren2n) = 3 Then
                ren2n3 = ren2n3 + 1
            End If
            If Val(ren2n) >= 4 Then
                ren2nz = ren2nz + 1
            End If

        Next
        記録2()

    End Sub

End Class
