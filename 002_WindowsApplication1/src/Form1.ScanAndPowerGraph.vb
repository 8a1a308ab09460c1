' Scans race lists kept as text files in the folder named by File1, filters or annotates each race
' using values that the loading routines put on the form, and lists the results in ListBox4. The
' scan data flows from s1go.txx and s2go.txx to s6go.txx, then per race through クリス, disp and
' 選手データ読む, then into ListBox4 and finally s7go.txx. Fbs, Frs, Filbc and Filrs are set for each
' race before those routines are called, and shared fields such as renban2 and ren2h are cleared
' per race. Other handlers lay out a six-bar graph from timing labels and append the current
' selection to a CSV file.
Option Strict Off
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the races that appear in both s1go.txx and s2go.txx and saves them as s6go.txx. It
    ''' then reloads that list and keeps only races whose venue category is 3 to 6 and whose row-1
    ''' figures pass the threshold checks. Each race line follows the layout built below: "HH:mm", a
    ''' space, a two-character venue code, "# ", then a two-character race number.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs)
        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If

        ' With Resume Next, any failing step, such as a missing file or an index past the 50- or
        ' 500-slot arrays, is skipped and execution continues.
        On Error Resume Next
        On Error Resume Next
        Dim aa, m8, yy, hh, filnm1, M, zen, codex, stime, stime3, stime4, filnm3, aa1 As String
        Dim ic1, ic2, ic4, ic5, ic8, ic9, m3, m9, m10, m11, m16, m17, m18, m19, m20, c2, scnt As Integer
        Dim atama1, atama2, atama3, atama4 As Integer
        Dim fl1, fl2, fl3, cl8, ll1, l4, rsno As Integer

        Dim l5(50) As String
        Dim l8(50) As String
        m8 = ""
        For l4 = 1 To 50
            l8(l4) = ""
        Next l4
        ListBox4.Items.Clear()
        fl3 = 0
        cl8 = 0
        filnm1 = "c:" & "" & File1 & "s1go.txx"
        fl1 = FreeFile()
        Err.Clear()
        ' If the open fails, Err.Number is nonzero, so the loop condition ends the read at once.
        FileOpen(fl1, filnm1, OpenMode.Input)
        Do Until Err.Number <> 0 OrElse EOF(fl1)

            M = LineInput(fl1)
            Trace.WriteLine(M)
            ' Lines are stored from index 0, so the first line of each file sits at index 0, which
            ' the matching loops skip.
            l8(cl8) = M
            cl8 = cl8 + 1
        Loop
        FileClose(fl1)

        '2個めのファイル

        fl2 = FreeFile()
        fl3 = 0
        ll1 = 0
        M = ""
        filnm1 = "c:" & "" & File1 & "s2go.txx"
        fl1 = FreeFile()
        FileOpen(fl1, filnm1, OpenMode.Input)
        Do Until EOF(fl1)

            M = LineInput(fl1)
            Trace.WriteLine(M)
            l5(ll1) = M
            ll1 = ll1 + 1
        Loop
        FileClose(fl1)

        fl2 = FreeFile()
        ' Both loops start at 1. A line of s1go is added once for every equal line in s2go, so
        ' repeated lines in s2go give repeated entries.
        For ic8 = 1 To cl8 - 1
            For ic9 = 1 To ll1 - 1
                If l8(ic8) = l5(ic9) Then

                    ListBox4.Items.Add(l8(ic8))
                End If
            Next ic9
        Next ic8

        '出力

        filnm1 = "c:" & "" & File1 & "s6go.txx"
        fl2 = FreeFile()
        FileOpen(fl2, filnm1, OpenMode.Output)
        ' m8 is still empty here, so the first line of s6go.txx is blank. The reload loop below
        ' starts at index 1 to skip it.
        PrintLine(fl2, m8)
        For ic4 = 0 To ListBox4.Items.Count - 1


            PrintLine(fl2, ListBox4.Items(ic4))
        Next ic4
        FileClose(fl2)



        ' The timer is held stopped for the whole scan and restarted at the end.
        Timer1.Stop()
        ListBox4.Items.Clear()
        kenAB = "必勝2"
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Fs = 1

        atama1 = ""
        atama2 = ""
        atama3 = ""
        atama4 = ""
        ListBox4.Items.Clear()
        Dim nowtim As String = DateTime.Now.ToString("HH:mm")
        Dim ba(50) As String
        Dim bt(500) As String
        Dim rcna(500) As String
        filnm3 = ""
        stime = ""
        stime3 = ""
        stime4 = ""

        ' m8 now holds today's date as yyMMdd and becomes the first line of s7go.txx.
        m8 = Format(Now, "yyMMdd")

        If System.IO.File.Exists("c:" & "" & File1 & "s6go.txx") = True Then
            fl3 = 0
            ll1 = 0
            filnm1 = "c:" & "" & File1 & "s6go.txx"
            fl1 = FreeFile()
            FileOpen(fl1, filnm1, OpenMode.Input)
            Do Until EOF(fl1)

                M = LineInput(fl1)
                Trace.WriteLine(M)
                bt(ll1) = M
                ll1 = ll1 + 1
            Loop
            FileClose(fl1)

            fl2 = FreeFile()

        End If


        aa = "固定"

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = ll1
        ProgressBar1.Value = 0
        c2 = 0
        scnt = 0
        ' Index 0 is the blank header line, and ll1 - 1 is the last line read.
        For ic2 = 1 To ll1 - 1
            kensaku = 2

            ' Example: "10:30 05# 07" gives Filbc "05", Filrs "07" and yy "1030".
            Filbc = bt(ic2).Substring(6, 2)
            Filrs = bt(ic2).Substring(10, 2)

            yy = bt(ic2).Substring(0, 2) & bt(ic2).Substring(3, 2)
            ' hh is the current time as HHmm. Comparing four-digit strings orders them like times,
            ' so "1415" > "1030" means the race time has passed.
            hh = nowtim.Substring(0, 2) & nowtim.Substring(3, 2)

            rsno = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            Fbs = Filbc
            Frs = Filrs

            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' Clears the result fields that レース結果0 fills, so a race without a lookup does not show
            ' the previous race's values.
            hato2 = ""
            ninki2 = ""
            renban2 = ""
            renban3 = ""
            atari = 0
            atari2 = 0
            ren2h = ""
            ren2n = ""
            ren3h = ""
            ren3n = ""
            haito3 = ""
            ' A local declared inside the loop without an initializer keeps its value between
            ' passes. If nitx returns none of the seven digits, the previous race's category is
            ' reused (0 on the first pass).
            Dim basyokubun As Integer
            If nitx(Fbs) = "１" Then basyokubun = 1
            If nitx(Fbs) = "２" Then basyokubun = 2
            If nitx(Fbs) = "３" Then basyokubun = 3
            If nitx(Fbs) = "４" Then basyokubun = 4
            If nitx(Fbs) = "５" Then basyokubun = 5
            If nitx(Fbs) = "６" Then basyokubun = 6
            If nitx(Fbs) = "７" Then basyokubun = 7

            If basyokubun >= 3 And basyokubun <= 6 Then
                '検索
                クリス()
                disp()

                選手データ読む()

                色カラー()
                zen = "－"
                codex = ""
                ninki2 = ""
                hato3 = ""
                renban3 = ""
                ' All checks read row 1 of the control arrays after the loading routines have
                ' filled them. Example: lsu 6, lmo 31, lts 6 on a yellow background, and lhst1 and
                ' lhst2 both 18 or less all pass.
                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then

                    If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then
                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                            ' Results are fetched only once the race time has passed. Otherwise
                            ' zen stays "－" and codex stays empty.
                            If hh > yy Then
                                レース結果0()
                                If atari = 1 Then
                                    zen = "的"
                                Else
                                    zen = "－"
                                End If
                                If atari2 = 1 Then
                                    codex = "的"
                                Else
                                    codex = "－"
                                End If
                                ' m3 counts the races whose results were looked up.
                                m3 = m3 + 1
                            End If

                            kensaku = 0

                            ' A renban2 longer than four characters is treated as a cancelled
                            ' race, and its entry shows "中止" instead of the payout columns.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"

                                ListBox4.Items.Add(bt(ic2).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & zen & renban2)
                            Else


                                ' Fixed pad widths keep the entries aligned in columns after
                                ' sorting.
                                ListBox4.Items.Add(bt(ic2).Substring(0, 5) & " " & Filbc & "# " & Filrs & _
                                nitx(Fbs) & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & _
                                renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3))
                                ' Only placings 1 to 3 add payouts. The last character of ren2h is
                                ' dropped and the rest is added by Val, so a five-character value
                                ' keeps its first four characters. The sum goes to m9 (shown on
                                ' Label907) and to m10, m11 or m16 for placing 1, 2 or 3.
                                If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                                    aa1 = Len(ren2h)
                                    aa1 = ren2h.Substring(0, aa1 - 1)
                                    m9 = m9 + Val(aa1)
                                    Label907.Text = m9
                                    If ren2n = 1 Then
                                        m10 = m10 + Val(aa1)
                                    End If
                                    If ren2n = 2 Then
                                        m11 = m11 + Val(aa1)
                                    End If
                                    If ren2n = 3 Then
                                        m16 = m16 + Val(aa1)
                                    End If

                                    ' Same for ren3h into m17, but it is split into m18 to m20 by
                                    ' ren2n, not by ren3n.
                                    aa1 = Len(ren3h)
                                    aa1 = ren3h.Substring(0, aa1 - 1)
                                    m17 = m17 + Val(aa1)
                                    If ren2n = 1 Then
                                        m18 = m18 + Val(aa1)
                                    End If
                                    If ren2n = 2 Then
                                        m19 = m19 + Val(aa1)
                                    End If
                                    If ren2n = 3 Then
                                        m20 = m20 + Val(aa1)
                                    End If


                                End If

                            End If

                            ' c2 counts every race that passed the filters, cancelled ones
                            ' included, and feeds Label71.
                            ic1 = 1
                            c2 = c2 + 1

                            ' Tallies placings from ren2n. An empty ren2n gives Val 0 and
                            ' increments no counter.
                            If Val(ren2n) = 1 Then
                                '1着の時
                                atama1 = atama1 + 1
                            End If


                            If Val(ren2n) = 2 Then
                                '2着の時
                                atama2 = atama2 + 1
                            End If

                            If Val(ren2n) = 3 Then
                                '3着
                                atama3 = atama3 + 1
                            End If
                            If Val(ren2n) >= 4 Then
                                '4着以下
                                atama4 = atama4 + 1
                            End If

                        End If
                    End If
                End If
            End If
            ProgressBar1.Value = ic2
        Next ic2
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = ll1
        ProgressBar1.Value = 0

        If c2 <> 0 Then
            Label71.Text = c2 & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If

        ' Sorting orders entries by their leading HH:mm text.
        ListBox4.Sorted = True

        Fs = 1
        記録2()

        ListBox4.Focus()

        ' s7go.txx gets today's date on the first line, then the sorted entries.
        filnm1 = "c:" & "" & File1 & "s7go.txx"
        fl2 = FreeFile()
        FileOpen(fl2, filnm1, OpenMode.Output)
        PrintLine(fl2, m8)
        For ic5 = 0 To ListBox4.Items.Count - 1


            PrintLine(fl2, ListBox4.Items(ic5).ToString)
        Next ic5
        FileClose(fl2)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        クリス()
        kensaku = 0
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Sets each bar width to (60 - v) * 20 + 100, where v is the four characters from position 2
    ''' of lhstim. Example: v = 45 gives 400, and v = 30 gives 700.
    ''' </summary>
    Public Sub yosoku()


        On Error Resume Next
        Dim a(6) As Integer
        Dim b(6) As Integer
        Dim fnh As Integer
        Dim tsp As Integer
        ' This branch depends on boat 1's computed width. When it exceeds 500, every bar is
        ' drawn 300 narrower.
        If (60 - (Val(lhstim(1).Text.Substring(2, 4)))) * 20 + 100 > 500 Then

            For i = 1 To 6

                lgg(i).Width = (60 - (Val(lhstim(i).Text.Substring(2, 4)))) * 20 + 100 - 300

            Next i

        Else
            For i = 1 To 6

                lgg(i).Width = (60 - (Val(lhstim(i).Text.Substring(2, 4)))) * 20 + 100 'ASタイム
            Next i
        End If

        ' The lgf marker sits at the bar end, and lhp shows each width minus boat 1's width (400
        ' and 460 give 60). The lnk label sits 30 px right of the marker.
        For i = 1 To 6

            lgf(i).Left = lgg(i).Width
            lhp(i).Text = lgg(i).Width - lgg(1).Width
            lnk(i).Left = lgf(i).Left + 30

        Next

        ' Rows go at y = 0, 20 … 100, and x = 90 - fnh * 3, so lhst2 of 10 gives 60. If lhst2 is
        ' not numeric the assignment fails, is skipped, and fnh keeps the previous boat's value.
        For i = 1 To 6
            a(1) = 0
            a(2) = 20
            a(3) = 40
            a(4) = 60
            a(5) = 80
            a(6) = 100
            fnh = lhst2(i).Text
            tsp = 90 - (fnh * 3)

            lfne2(i).Location() = New Point(tsp, a(i))
        Next i

    End Sub

    ''' <summary>
    ''' Same graph layout as yosoku, except the lnk labels are not moved.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        On Error Resume Next
        Dim a(6) As Integer
        Dim b(6) As Integer
        Dim fnh As Integer
        Dim tsp As Integer
        If (60 - (Val(lhstim(1).Text.Substring(2, 4)))) * 20 + 100 > 500 Then

            For i = 1 To 6

                lgg(i).Width = (60 - (Val(lhstim(i).Text.Substring(2, 4)))) * 20 + 100 - 300

            Next i

        Else
            For i = 1 To 6

                lgg(i).Width = (60 - (Val(lhstim(i).Text.Substring(2, 4)))) * 20 + 100 'ASタイム
            Next i
        End If

        For i = 1 To 6

            lgf(i).Left = lgg(i).Width
            lhp(i).Text = lgg(i).Width - lgg(1).Width

        Next

        For i = 1 To 6
            a(1) = 0
            a(2) = 20
            a(3) = 40
            a(4) = 60
            a(5) = 80
            a(6) = 100
            fnh = lhst2(i).Text
            tsp = 90 - (fnh * 3)

            lfne2(i).Location() = New Point(tsp, a(i))
        Next i

    End Sub

    Private Sub Label937_Click(sender As Object, e As EventArgs) Handles Label937.Click

    End Sub

    Private Sub Label944_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label436_Click(sender As Object, e As EventArgs) Handles Label436.Click
        レース結果w()

    End Sub

    ''' <summary>
    ''' Appends one record to deme.csv. Write emits each value as a quoted, comma-separated field,
    ''' and the final WriteLine with "" ends the row.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        On Error Resume Next
        Dim FLTR1, ti As String
        Dim FileNo As Integer
        ti = dtNow.ToString("yyMMdd")

        FileNo = FreeFile()

        FLTR1 = "c:\mkt\fil\deme.csv"

        ' The file is opened in Output mode, replacing its contents, only when a directory exists
        ' at that path; otherwise the record is appended.
        If System.IO.Directory.Exists(FLTR1) = True Then
            FileOpen(FileNo, FLTR1, OpenMode.Output)
        Else
            FileOpen(FileNo, FLTR1, OpenMode.Append)
        End If


        Write(FileNo, ListBox4.Text)
        Write(FileNo, " " & Label724.Text)
        Write(FileNo, " " & Label723.Text)
        Write(FileNo, " " & Label722.Text)
        Write(FileNo, Label936.Text)
        Write(FileNo, " " & Label935.Text)
        ' ListBox21 needs at least four items. A missing one makes that Write fail, and the step
        ' is skipped.
        Write(FileNo, ListBox21.Items(0).ToString)
        Write(FileNo, ListBox21.Items(1).ToString)
        Write(FileNo, ListBox21.Items(2).ToString)
        Write(FileNo, ListBox21.Items(3).ToString)
        Write(FileNo, " " & Label436.Text)

        WriteLine(FileNo, "")
        FileClose(FileNo)
    End Sub

    ''' <summary>
    ''' Lists every race in rtm.txt with its marker and odds values, with no filtering. It exits
    ''' silently when pass is 0.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs)

        Dim filnm1, cp, yy, hh, M As String
        Dim aa, ddd, bbb, ofu0, ofuc3, nn, id, fl1, ll1, ic2 As Integer

        Dim nowtim As String = DateTime.Now.ToString("HH:mm")
        If pass = 0 Then

            Exit Sub
        End If
        kenAB = "A"
        ddd = 0
        bbb = 0
        ofu0 = 0
        ofuc3 = 0
        On Error Resume Next

        ListBox4.Items.Clear()
        atama = 1
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Fs = 1

        ListBox4.Items.Clear()

        Dim ba(50) As String
        Dim bt(500) As String
        Dim rcna(500) As String

        Dim filnm3, stime, stime3, stime4, nstr As String
        filnm3 = ""
        stime = ""
        stime3 = ""
        stime4 = ""

        nstr = Format(Now, "yyMMdd")
        id = 0
        ll1 = 0

        ' bt is freshly created, so bt(0) is Nothing, which compares as an empty string. The file
        ' is therefore always read.
        If bt(0) <> nstr Then

            nn = 0
            id = 0
            ll1 = 0

            filnm1 = "c:" & "" & File1 & "rtm.txt"
            fl1 = FreeFile()
            Err.Clear()
            FileOpen(fl1, filnm1, OpenMode.Input)
            Do Until Err.Number <> 0 OrElse EOF(fl1)

                M = LineInput(fl1)
                ' The counter rises before each store, so lines fill indexes 1 to ll1 and the loop
                ' below covers every line.
                ll1 = ll1 + 1
                Trace.WriteLine(M)
                bt(ll1) = M

            Loop
            FileClose(fl1)
        End If


        cp = "固定"

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = ll1
        ProgressBar1.Value = 0

        For ic2 = 1 To ll1

            Filbc = bt(ic2).Substring(6, 2)
            Filrs = bt(ic2).Substring(10, 2)

            yy = bt(ic2).Substring(0, 2) & bt(ic2).Substring(3, 2)
            hh = nowtim.Substring(0, 2) & nowtim.Substring(3, 2)

            aa = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            Fbs = Filbc
            Frs = Filrs

            Label1271.Text = Fbs
            Label1269.Text = Frs

            Call クリス()
            Call disp()
            Call 選手データ読む()

            ' The HH:mm string comparison sends races whose time has passed to ozu1 and ozu33, and
            ' later races to オッズ旧.
            If nowtim > bt(ic2).Substring(0, 5) Then

                Call ozu1()
                Call ozu33()
            Else
                Call オッズ旧()
            End If

            ' Empty values default to "0.1" so the padded columns are never blank.
            If ozuno1 = "" Then
                ozuno1 = "0.1"
            End If
            If syoub0 = "" Then
                syoub0 = "0.1"
            End If

            ' "123" becomes " ★" and "124" becomes " ☆". When syoub2 is "124", the ☆ moves into
            ' Module1.syoub, overriding any ★, and syoub2 becomes blank.
            If Module1.syoub = "123" Then
                Module1.syoub = " ★"
            End If
            If syoub2 = "123" Then
                syoub2 = " ★"
            End If
            If Module1.syoub = "124" Then
                Module1.syoub = " ☆"
            End If
            If syoub2 = "124" Then
                Module1.syoub = " ☆"
                syoub2 = " "
            End If

            ListBox4.Items.Add(bt(ic2).Substring(0, 5) & " " & Filbc & "# " & Filrs & _
            nitx(Fbs) & Module1.syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4))
            ' nn counts every race listed and feeds Label772.
            nn = nn + 1


            ProgressBar1.Value = ic2
        Next ic2
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = ll1
        ProgressBar1.Value = 0

        If nn <> 0 Then
            Label772.Text = nn & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")

        End If


        ListBox4.Sorted = True

        Fs = 1


        ListBox4.Focus()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs)
        お気に入り()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs)
        記録csv()
    End Sub

    ''' <summary>
    ''' The same pass gate as the other scans, exiting silently before cn検索1 runs.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs)
        If pass = 0 Then
            Exit Sub
        End If
        cn検索1()
    End Sub

    Private Sub Panel19_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Panel18_Paint(sender As Object, e As PaintEventArgs)

    End Sub


    Private Sub Label524_Click(sender As Object, e As EventArgs) Handles Label524.Click
        直前情報()
    End Sub

    Private Sub Label485_Click(sender As Object, e As EventArgs) Handles Label485.Click

    End Sub

    Private Sub Label908_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox4_Click(sender As Object, e As EventArgs)

    End Sub


End Class
