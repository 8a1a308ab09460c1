' Builds a filtered list of races in ListBox4 and caches it on disk. On each click it reads
' s2go.txx if that file's first line holds today's yyMMdd date; otherwise it reads the full race
' list from rtm.txt. For each record it extracts the time, the Filbc code and the Filrs number,
' and calls the form's helper routines, which fill shared form fields such as renban2, ren2n,
' ren3h and atari. It keeps only records that pass the threshold checks on the index-1 labels,
' tallies them into counters and labels, and adds one line per record to ListBox4. The sorted list
' is then written back to s2go.txx behind today's date, so the next click on the same day re-reads
' only the lines listed before.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " 変数 "
    ''' <summary>
    ''' VBFixedArray(n) sets an upper bound of n, so each field holds n+1 bytes, giving a 27-byte
    ''' record (6+3+2+4+2+2+2+6) when it is read or written with VB file functions.
    ''' </summary>
    Structure DataCell
        <VBFixedArray(5)> Public a() As Byte
        <VBFixedArray(2)> Public b() As Byte
        <VBFixedArray(1)> Public c() As Byte
        <VBFixedArray(3)> Public d() As Byte
        <VBFixedArray(1)> Public e() As Byte
        <VBFixedArray(1)> Public crlf() As Byte
        <VBFixedArray(1)> Public f() As Byte
        <VBFixedArray(5)> Public g() As Byte
    End Structure
    ''' <summary>
    ''' Fixed-size byte record of 9 + 6×7 = 51 bytes.
    ''' </summary>
    Structure DataCell2
        <VBFixedArray(8)> Public a1() As Byte
        <VBFixedArray(6)> Public b2() As Byte
        <VBFixedArray(6)> Public c3() As Byte
        <VBFixedArray(6)> Public d4() As Byte
        <VBFixedArray(6)> Public e5() As Byte
        <VBFixedArray(6)> Public f6() As Byte
        <VBFixedArray(6)> Public g7() As Byte
    End Structure
    Private Structure Person
        <VBFixedString(6)> Dim hi As String
    End Structure
    ''' <summary>
    ''' Fixed-length string record of 7+6+10+6+6+10+6 = 51 characters; Person3 has the same layout.
    ''' </summary>
    Private Structure Person2
        <VBFixedString(7)> Dim a1 As String
        <VBFixedString(6)> Dim a2 As String
        <VBFixedString(10)> Dim a3 As String
        <VBFixedString(6)> Dim a4 As String
        <VBFixedString(6)> Dim a5 As String
        <VBFixedString(10)> Dim a6 As String
        <VBFixedString(6)> Dim a7 As String
    End Structure
    Private Structure Person3
        <VBFixedString(7)> Dim a1 As String
        <VBFixedString(6)> Dim a2 As String
        <VBFixedString(10)> Dim a3 As String
        <VBFixedString(6)> Dim a4 As String
        <VBFixedString(6)> Dim a5 As String
        <VBFixedString(10)> Dim a6 As String
        <VBFixedString(6)> Dim a7 As String
    End Structure
    ''' <summary>
    ''' Fixed-length string record of 8 + 6×6 = 44 characters.
    ''' </summary>
    Private Structure Person4
        <VBFixedString(8)> Dim a1 As String
        <VBFixedString(6)> Dim a2 As String
        <VBFixedString(6)> Dim a3 As String
        <VBFixedString(6)> Dim a4 As String
        <VBFixedString(6)> Dim a5 As String
        <VBFixedString(6)> Dim a6 As String
        <VBFixedString(6)> Dim a7 As String
    End Structure

    Private Structure SeisekiDat
        Dim xd1 As String
        Dim xd2 As String
        Dim xd3 As String
        Dim xd4 As String
        Dim xd5 As String
        Dim xd6 As String
        Dim xd7 As String
        Dim xd8 As String
        Dim xd9 As String
        Dim xd10 As String
        Dim xd11 As String
        Dim xd12 As String
        Dim xd13 As String
        Dim xd14 As String

    End Structure
    Private Structure SeisekiDat2
        Dim a1 As String
        Dim a2 As String
        Dim a3 As String
        Dim a4 As String
        Dim a5 As String
        Dim a6 As String
        Dim a7 As String
        Dim a8 As String
        Dim a11 As String
    End Structure
    Private Structure SeisekiDat4
        Dim ax As String
        Dim ay As String
    End Structure

#End Region

    ''' <summary>
    ''' Nothing happens unless the form-level pass is nonzero. The kin2 and kin3 payout totals and
    ''' the nin1–nin4 bucket counters are locals, so they start from zero on every click.
    ''' </summary>
    Private Sub Button36_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        Dim lineCnt As Integer
        Dim kensu As Integer '該当レース数件数
        Dim flg As Integer
        Dim sumi As Integer
        Dim hty As Integer  '的中回数
        Dim nin1 As Integer
        Dim nin2 As Integer
        Dim nin3 As Integer
        Dim nin4 As Integer
        Dim nowHm As String
        Dim raceHm As String
        Dim fnIn As Integer
        Dim fname As String
        Dim fnOut As Integer
        Dim nit As String    '日付
        Dim newdata As Integer
        Dim kin2 As Integer
        Dim kin2a As Integer
        Dim kin2b As Integer
        Dim kin2c As Integer
        Dim kin3 As Integer
        Dim kin3a As Integer
        Dim kin3b As Integer
        Dim kin3c As Integer
        Dim tek1 As String
        Dim tek2 As String
        Dim wk1 As String
        Dim wk2 As String
        Dim wk3 As String
        Dim tek3 As String
        Dim cntA As Integer
        Dim gyo As String
        Dim kotei As String
        Dim genzai As String = DateTime.Now.ToString("HH:mm") '現在時刻
        If pass = 0 Then
            Exit Sub
        End If
        Button3.BackColor = Color.Orange
        Button22.BackColor = Color.Gray
        If pass = 0 Then
            Exit Sub
        End If
        kenAB = "A"
        nin1 = 0
        nin2 = 0
        nin3 = 0
        nin4 = 0
        ' From here on, any runtime error, such as CDbl on an empty ninki2 or a Substring on a
        ' short record, is skipped and execution continues with the next statement.
        On Error Resume Next
        Label773.Text = "1号艇"
        ListBox4.Items.Clear()
        atama = 1
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Fs = 1
        ListBox4.Items.Clear()
        Dim buf(50) As String
        Dim jikan2, hoshi, wk0 As String
        ' Both readers store lines in rec, which holds indexes 0 to 500, so an input of more than
        ' 501 lines cannot be stored in full.
        Dim rec(500) As String
        Dim rec2(500) As String
        wk0 = ""
        wk2 = ""
        wk3 = ""
        wk1 = ""
        ' nit is today's date as yyMMdd, for example "240315"; it is compared with the first line
        ' of s2go.txx and is written as the first line of the new cache.
        nit = Format(Now, "yyMMdd")
        Dim cntB, rsnv As Integer
        Dim kin As String
        Dim ix, ix2 As Integer
        ' Cache read: rec(0) receives the date line and rec(1) onward receive the list lines, and
        ' lineCnt counts all of them, including the date.
        If File.Exists("c:" & File1 & "s2go.txx") Then
            cntA = 0
            lineCnt = 0
            newdata = 0
            fname = "c:" & File1 & "s2go.txx"
            fnIn = FreeFile()
            Err.Clear()
            FileOpen(fnIn, fname, OpenMode.Input)
            Do While Err.Number = 0 AndAlso Not EOF(fnIn)
                gyo = LineInput(fnIn)
                Trace.WriteLine(gyo)
                rec(lineCnt) = gyo
                lineCnt = lineCnt + 1
            Loop
            FileClose(fnIn)
            fnOut = FreeFile()
        End If
        ' A missing or stale cache leaves rec(0) unequal to today's date, so the list is rebuilt
        ' from rtm.txt, and the handler returns with the default cursor if that file cannot be
        ' opened.
        If rec(0) <> nit Then
            cntB = 0
            cntA = 0
            lineCnt = 0
            fname = "c:" & File1 & "rtm.txt"
            fnIn = FreeFile()
            Err.Clear()
            FileOpen(fnIn, fname, OpenMode.Input)
            If Err.Number <> 0 Then
                System.Windows.Forms.Cursor.Current = Cursors.Default
                Exit Sub
            End If
            ' lineCnt is incremented before the store here, so rtm.txt lines go to rec(1) to
            ' rec(lineCnt), and newdata = 1 stretches the main loop's upper bound by one to reach
            ' the last of them.
            Do While Not EOF(fnIn)
                gyo = LineInput(fnIn)
                lineCnt = lineCnt + 1
                Trace.WriteLine(gyo)
                rec(lineCnt) = gyo
            Loop
            FileClose(fnIn)
            fnOut = FreeFile()
            newdata = 1
        End If
        kotei = "固定"
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = lineCnt
        ProgressBar1.Value = 0
        kensu = 0
        Label373.Text = ""
        Label73.Text = ""
        Label188.Text = ""
        Label74.Text = ""
        hty = 0
        jikan2 = DateTime.Now.ToString(1)
        Dim ato2 As DateTime = DateTime.Now.AddHours(2)
        jikan2 = ato2.ToString("HH:mm")
        ' The loop starts at 1 in both cases, skipping the cache's date line; with a 10-line cache
        ' it visits rec(1) to rec(9), and with a 10-line rtm.txt it visits rec(1) to rec(10).
        For ix = 1 To lineCnt - 1 + newdata
            kensaku = 2
            ' The fixed offsets match the layout of the lines written below: characters 0–4 are
            ' "HH:mm", 6–7 are Filbc and 10–11 are Filrs, so cached lines parse the same way as
            ' rtm.txt lines.
            Filbc = rec(ix).Substring(6, 2)
            Filrs = rec(ix).Substring(10, 2)
            ' Both times become zero-padded "HHmm" strings, so comparing them as strings orders
            ' them by time, for example "0930" < "1015".
            raceHm = rec(ix).Substring(0, 2) & rec(ix).Substring(3, 2)
            nowHm = genzai.Substring(0, 2) & genzai.Substring(3, 2)
            rsnv = CInt(Rsn(CInt(Val(Filbc)), CInt(Val(Filrs))))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' These shared fields are cleared before the helpers run so that a value left over
            ' from the previous record cannot appear in this record's line.
            hato2 = ""
            ninki2 = ""
            renban2 = ""
            renban3 = ""
            ren2h = ""
            atari = 0
            atari2 = 0
            renban3 = ""
            hato3 = ""
            ren2n = ""
            haito3 = ""
            クリス()
            disp()
            hoshi = "  "
            選手データ読む()
            単コピー()
            ' hoshi is two spaces by default, so the star marker and its absence take the same
            ' column width.
            If Val(Label856.Text) >= 50 Then
                hoshi = "★"
            End If
            ozuno1 = ""
            yosoku()
            tek1 = "－"
            tek2 = ""
            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ren3h = ""
            ren3n = ""
            renban2h = ""
            ' A record is listed only when all six checks on the index-1 labels pass; records that
            ' fail add nothing to the list, the counters or kensu.
            If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then
                If CDbl(lts(1).Text) >= 6 And Val(lfn(1).Text) > 30 Then
                    If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then
                        ' Results are looked up only for races whose time is already before the
                        ' current time, and only when zen is 0; atari and atari2 then set the tek1
                        ' and tek2 marks.
                        If nowHm > raceHm Then
                            If zen = 0 Then
                                レース結果w()
                            End If
                            If atari = 1 Then
                                tek1 = "的"
                            Else
                                tek1 = "－"
                            End If
                            If atari2 = 1 Then
                                tek2 = "的"
                            Else
                                tek2 = "－"
                            End If
                            sumi = sumi + 1
                        End If
                        ' Whatever the branch above set, tek2 is finally decided by ninki2 alone:
                        ' only a value of 3 or less gives "的中" and counts toward hty.
                        tek2 = "----"
                        If CDbl(ninki2) <= 3 Then
                            tek2 = "的中"
                        End If
                        If CDbl(ninki2) >= 4 And CDbl(ninki2) <= 6 Then
                            tek2 = "----"
                        End If
                        If CDbl(ninki2) >= 7 And CDbl(ninki2) <= 9 Then
                            tek2 = "----"
                        End If
                        If CDbl(ninki2) > 9 Then
                            tek2 = "----"
                        End If
                        If tek2 = "的中" Then
                            hty = hty + 1
                        End If
                        kensaku = 0
                        tek3 = "－"
                        ' When ren2n is four characters, only its first character is kept; tek3 is
                        ' marked when that digit is between 1 and 3.
                        If Len(ren2n) = 4 Then
                            ren2n = ren2n.Substring(0, 1)
                            If Val(ren2n) < 4 And Val(ren2n) > 0 Then
                                tek3 = "的"
                            End If
                        Else
                            tek3 = "－"
                        End If
                        ' Buckets by the value of ren2n: 1, 2, 3, or 4 and above; for example, a
                        ' ren2n of "2" adds one to nin2 and updates Label188.
                        If Val(ren2n) = 1 Then
                            nin1 = nin1 + 1
                        End If
                        If Val(ren2n) = 2 Then
                            nin2 = nin2 + 1
                        End If
                        If Val(ren2n) = 3 Then
                            nin3 = nin3 + 1
                        End If
                        If Val(ren2n) >= 4 Then
                            nin4 = nin4 + 1
                        End If
                        Label73.Text = CStr(nin1)
                        Label188.Text = CStr(nin2)
                        Label74.Text = CStr(nin3)
                        Label373.Text = CStr(nin4)
                        ' A two-character renban2 produces a short "中止" line and no payout tally;
                        ' otherwise CheckBox1 chooses between the long layout and the short one.
                        If Len(renban2) = 2 Then
                            renban2 = "中止"
                            ListBox4.Items.Add(rec(ix).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & tek1 & renban2)
                        Else
                            If CheckBox1.Checked Then
                                ListBox4.Items.Add(rec(ix).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(CInt(Fbs)) & hoshi & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
                            Else
                                ListBox4.Items.Add(rec(ix).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(CInt(Fbs)) & hoshi & renban3.PadLeft(5) & ren3h.PadLeft(10) & ren3n.PadLeft(3))
                            End If
                            ' Payouts are summed only for ren2n from 1 to 3, both overall (kin2,
                            ' kin3) and per value (the a, b and c totals).
                            If CDbl(ren2n) <= 3 And CDbl(ren2n) >= 1 Then
                                ' kin first holds the length and then the text without its last
                                ' character; for example, renban2h "850X" has length 4, which
                                ' gives "850", so 850 is added to kin2.
                                kin = Len(renban2h)
                                kin = renban2h.Substring(0, kin - 1)
                                kin2 = kin2 + Val(kin)
                                Label907.Text = CStr(kin2)
                                If CDbl(ren2n) = 1 Then
                                    kin2a = kin2a + Val(kin)
                                End If
                                If CDbl(ren2n) = 2 Then
                                    kin2b = kin2b + Val(kin)
                                End If
                                If CDbl(ren2n) = 3 Then
                                    kin2c = kin2c + Val(kin)
                                End If
                                kin = Len(ren3h)
                                kin = ren3h.Substring(0, kin - 1)
                                kin3 = kin3 + Val(kin)
                                If CDbl(ren2n) = 1 Then
                                    kin3a = kin3a + Val(kin)
                                End If
                                If CDbl(ren2n) = 2 Then
                                    kin3b = kin3b + Val(kin)
                                End If
                                If CDbl(ren2n) = 3 Then
                                    kin3c = kin3c + Val(kin)
                                End If
                            End If
                        End If
                        ' kensu counts the listed records; Label71 shows it, or a no-match line is
                        ' added to the list instead.
                        flg = 1
                        kensu = kensu + 1
                    End If
                End If
            End If
            ProgressBar1.Value = ix
        Next
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = lineCnt
        ProgressBar1.Value = 0
        If kensu <> 0 Then
            Label71.Text = kensu & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Sorted lines are ordered by their leading "HH:mm" text, and the cache is written in this
        ' order, including the no-match line when that is the only entry.
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()
        ' The cache is rewritten on every click: the date line first, then each list line, which
        ' is the format the cache reader above expects.
        fname = "c:" & File1 & "s2go.txx"
        fnOut = FreeFile()
        FileOpen(fnOut, fname, OpenMode.Output)
        PrintLine(fnOut, nit)
        For ix2 = 0 To ListBox4.Items.Count - 1
            PrintLine(fnOut, ListBox4.Items(ix2))
        Next
        FileClose(fnOut)
        System.Windows.Forms.Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        記録2()
    End Sub

End Class
