' Scans the day's race list for races whose boat-1 entry (element 1 of the label arrays, as
' Label773 shows "1号艇") passes fixed thresholds, lists them in ListBox4 and saves their keys to a
' dated file. It also toggles some side labels and appends the selected list line to a CSV. Each
' scan loads lines shaped "HH:mm VV# RR" from rtm.txt or a dated cache, sets the shared fields Fbs
' and Frs, clears the shared result fields, then calls クリス, disp and 選手データ読む so that lsu, lmo, lts
' and lhst hold that race before they are tested. Races whose start time has passed also get
' レース結果0, whose shared outputs (renban2, ren2h, ren2n, renban3, ren3h, ren3n) fill the list line.
' The output files keep the first 13 characters of each line, and Button33 slices the selected
' line at fixed offsets, so the line layout must stay the same across all three.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Variant A of the scan: it tests lsu, lmo, lts and lfn of element 1 plus both lhst values,
    ''' tallies ren2n into fc to fc4, writes s5go.txx and finishes with 記録2.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If pass = 0 Then Exit Sub
        If pass = 0 Then Exit Sub

        kenAB = "日別A-4-6"

        Dim fn As Integer
        Dim fok3 As String

        Dim wk As String
        Dim cnt As Integer

        Dim fc As Integer = 0
        Dim fc2 As Integer = 0

        Dim fc3 As Integer = 0
        Dim fc4 As Integer = 0

        Dim rk2 As String

        Dim hbi As Integer
        Dim i1 As Integer


        ' With Resume Next, a failing statement such as Substring on a short line or opening a
        ' missing file is skipped and the next statement runs, so a bad entry leaves partial or
        ' stale values instead of stopping the scan.
        On Error Resume Next

        Label773.Text = "1号艇"
        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = Cursors.WaitCursor
        Fs = 1

        ListBox4.Items.Clear()
        Dim hnsu As Integer

        Dim upl As String
        Dim hanno As Integer
        Dim tmS, tmV As String
        Dim hansu As Integer
        Dim hand3 As String
        Dim hand8() As String
        Dim hand9, handA, hand7, time1, ptime As String
        Dim hand10() As String
        Dim hand11() As String
        Dim hi As Integer

        Dim dtNow As DateTime = DateTime.Now
        time1 = dtNow.ToString("HH:mm")

        ' hand11 is created fresh here, so hand11(0) is empty, the date test below never matches,
        ' and rtm.txt is read on every click.
        ReDim hand8(50)
        ReDim hand10(500)
        ReDim hand11(500)

        hand3 = ""
        tmV = ""
        tmS = ""
        rk2 = ""


        ptime = Format(Now, "yyMMdd")
        If hand11(0) <> ptime Then

            hanno = 0
            hi = 0
            hansu = 0

            upl = "c:" & File1 & "rtm.txt"
            fn = FreeFile()

            FileOpen(fn, upl, OpenMode.Input)
            ' Lines are stored at hand11(1) up to hand11(hansu), so hansu ends as the line count
            ' and index 0 stays free.
            Do While System.IO.File.Exists(upl) AndAlso Not EOF(fn)
                handA = LineInput(fn)
                hansu = hansu + 1
                Trace.WriteLine(handA)
                hand11(hansu) = handA
            Loop
            FileClose(fn)
            hnsu = FreeFile()


        End If
        '******************製造部分始まり******************

        fok3 = "固定"


        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = hansu
        ProgressBar1.Value = 0

        hbi = 0
        cnt = 0

        ' The scan runs to hansu, so the last stored line is examined.
        For handB = 1 To hansu

            kensaku = 2

            ' Fields sit at fixed offsets. For "09:15 12# 03" this gives Filbc "12", Filrs "03"
            ' and hand9 "0915", and hand7 holds the current time the same way, e.g. "1030".
            Filbc = hand11(handB).Substring(6, 2)
            Filrs = hand11(handB).Substring(10, 2)
            hand9 = String.Concat(hand11(handB).Substring(0, 2), hand11(handB).Substring(3, 2))
            hand7 = String.Concat(time1.Substring(0, 2), time1.Substring(3, 2))
            hi = Rsn(Val(Filbc), Val(Filrs))

            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If

            ' The called routines read Fbs and Frs, so both must be set before クリス, disp and
            ' 選手データ読む run.
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' These result fields are shared with レース結果0. Clearing them on each line keeps the
            ' previous race's result off a race that gets no result.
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
            ' i1 turns the full-width digit from nitx into a number. It is not reset per line, so
            ' when none of the seven digits matches, it keeps the previous line's value.
            If nitx(Fbs) = "１" Then i1 = 1
            If nitx(Fbs) = "２" Then i1 = 2
            If nitx(Fbs) = "３" Then i1 = 3
            If nitx(Fbs) = "４" Then i1 = 4
            If nitx(Fbs) = "５" Then i1 = 5
            If nitx(Fbs) = "６" Then i1 = 6
            If nitx(Fbs) = "７" Then i1 = 7

            If i1 >= 3 And i1 <= 6 Then

                haito3 = ""
                クリス()
                disp()
                選手データ読む()
                Dim slv As String = "－"
                Dim slv2 As String = ""

                ninki2 = ""
                hato3 = ""
                renban3 = ""
                ren3h = ""
                ren3n = ""

                ' Element 1 must have lsu at least 6 and lmo above 30, lts at least 6 and lfn
                ' above 30, and both lhst values at most 18.
                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then

                    If Val(lts(1).Text) >= 6 And Val(lfn(1).Text) > 30 Then

                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                            ' Both values are fixed-width HHMM strings, so string order equals
                            ' time order. "1030" > "0915" means the race has passed and レース結果0
                            ' fills its result; later races are listed without results.
                            If hand7 > hand9 Then
                                レース結果0()
                                If atari = 1 Then slv = "的" Else slv = "－"
                                If atari2 = 1 Then slv2 = "的" Else slv2 = "－"
                                hi = hi + 1

                            End If

                            ' slv2 is reassigned from ninki2 whatever レース結果0 set. A ninki2 of 3 or
                            ' less gives 的中 and counts in cnt; any larger value gives ----.
                            slv2 = "----"

                            If ninki2 <= 3 Then
                                slv2 = "的中"
                            End If
                            If ninki2 >= 4 And ninki2 <= 6 Then
                                slv2 = "----"
                            End If
                            If ninki2 >= 7 And ninki2 <= 9 Then
                                slv2 = "----"
                            End If
                            If ninki2 > 9 Then
                                slv2 = "----"
                            End If
                            If slv2 = "的中" Then cnt = cnt + 1
                            kensaku = 0
                            wk = "－"
                            ' A four-character ren2n is cut to its first character, and 1 to 3
                            ' sets wk to 的. fc, fc2, fc3 and fc4 then count values 1, 2, 3 and 4
                            ' or more; an empty ren2n has Val 0 and adds to none.
                            If Len(ren2n) = 4 Then
                                ren2n = ren2n.Substring(0, 1)
                                If Val(ren2n) < 4 And Val(ren2n) > 0 Then
                                    wk = "的"
                                End If
                            Else
                                wk = "－"
                            End If

                            If Val(ren2n) = 1 Then fc = fc + 1
                            If Val(ren2n) = 2 Then fc2 = fc2 + 1
                            If Val(ren2n) = 3 Then fc3 = fc3 + 1
                            If Val(ren2n) >= 4 Then fc4 = fc4 + 1

                            ' A renban2 longer than four characters is shown as 中止 with no payout
                            ' columns. Otherwise the line is the 12-character key, the nitx digit,
                            ' then the padded result columns.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"
                                ListBox4.Items.Add(hand11(handB).Substring(0, 5) & " " & Filbc & "# " & Filrs & renban2.PadLeft(6))
                            Else
                                ListBox4.Items.Add(hand11(handB).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3))
                            End If
                            hnsu = 1
                            hbi = hbi + 1
                        End If
                    End If
                End If

            End If
            ProgressBar1.Value = handB
        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = hansu
        ProgressBar1.Value = 0


        If hbi <> 0 Then
            Label772.Text = hbi & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If

        ' Every line starts with HH:mm, so sorting puts the list, and the file written below, in
        ' start-time order.
        ListBox4.Sorted = True
        Fs = 1

        ListBox4.Focus()


        ' The file holds ptime ("yyMMdd") and then each line's first 13 characters, i.e. "HH:mm
        ' VV# RR" plus one character. The 13-character placeholder message fits Substring(0, 13)
        ' exactly.
        upl = "c:" & File1 & "s5go.txx"

        hnsu = FreeFile()

        FileOpen(hnsu, upl, OpenMode.Output)
        PrintLine(hnsu, ptime)
        For hi = 0 To ListBox4.Items.Count - 1
            PrintLine(hnsu, ListBox4.Items(hi).ToString.Substring(0, 13))
        Next
        FileClose(hnsu)

        Cursor.Current = Cursors.Default


        クリス()
        kensaku = 0
        記録2()


        '******************製造部分終わる******************
    End Sub
    ''' <summary>
    ''' Variant B of the scan: it reads a dated cache first, tests lts(1) by its colour instead of
    ''' lfn, tallies into zc1 to zc4 and writes s3go.txx.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If
        On Error Resume Next
        ' Timer1 is held off for the whole scan and restarted only at the end.
        Timer1.Stop()
        ListBox4.Items.Clear()

        kenAB = "日別B-4-6"
        Cursor.Current = Cursors.WaitCursor
        Fs = 1

        Dim fok3 As String

        Dim hbi As Integer
        Dim i1 As Integer

        Dim zc1 As Integer = ""
        Dim zc2 As Integer = ""
        Dim zc3 As Integer = ""
        Dim zc4 As Integer = ""
        ListBox4.Items.Clear()

        Dim tmD, tmS, tmV, tmU As String



        Dim dtNow As DateTime = DateTime.Now
        tmS = dtNow.ToString("HH:mm")
        Dim upl As String
        Dim hnsu As Integer
        Dim hanno As Integer
        Dim hand3, hand7 As String
        Dim hand8() As String
        Dim hand9, handA, ptime As String
        Dim hand10() As String
        Dim hand11() As String
        Dim hansu As Integer
        Dim fil As String
        Dim k1, hi As Integer


        ReDim hand8(50)
        ReDim hand10(500)
        ReDim hand11(500)

        hand3 = ""
        tmV = ""
        tmU = ""
        tmD = ""

        ptime = Format(Now, "yyMMdd")
        ' The cache's first line is its date and goes to hand10(0), followed by its entries. hanno
        ' ends as the number of lines read.
        If System.IO.File.Exists("c:" & File1 & "s9go.txx") = True Then
            hansu = 0
            hanno = 0
            upl = "c:" & File1 & "s9go.txx"
            hnsu = FreeFile()

            FileOpen(hnsu, upl, OpenMode.Input)
            Do Until EOF(hnsu)
                fil = LineInput(hnsu)
                Trace.WriteLine(fil)
                hand10(hanno) = fil
                hanno += 1
            Loop
            FileClose(hnsu)
            k1 = FreeFile()

        End If

        ' If the cache is missing or dated another day, rtm.txt is loaded into hand10(1) onward
        ' over the cached entries, and hand10(0) is left as it was.
        If hand10(0) <> ptime Then
            hi = 0
            hansu = 0
            hanno = 0
            upl = "c:" & File1 & "rtm.txt"
            hnsu = FreeFile()

            FileOpen(hnsu, upl, OpenMode.Input)
            Do While System.IO.File.Exists(upl) AndAlso Not EOF(hnsu)
                handA = LineInput(hnsu)
                hanno += 1
                Trace.WriteLine(handA)
                hand10(hanno) = handA
            Loop
            FileClose(hnsu)
            ' hanno is taken one past the last line, as with the cache.
            hanno += 1
            k1 = FreeFile()

        End If
        '******************製造部分始まり******************
        fok3 = "固定"


        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = hanno
        ProgressBar1.Value = 0

        i1 = 0

        hbi = 0
        hi = 0
        ' Worked count: a cache holding a date and 3 entries gives hanno 4; rtm.txt with 3 lines
        ' gives hanno 3, then 4. Either way handB runs 1 to 3.
        For handB = 1 To hanno - 1

            kensaku = 2

            Filbc = hand10(handB).Substring(6, 2)
            Filrs = hand10(handB).Substring(10, 2)
            hand9 = String.Concat(hand10(handB).Substring(0, 2), hand10(handB).Substring(3, 2))
            hand7 = String.Concat(tmS.Substring(0, 2), tmS.Substring(3, 2))
            hi = Rsn(Val(Filbc), Val(Filrs))

            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If

            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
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
            If nitx(Fbs) = "１" Then i1 = 1
            If nitx(Fbs) = "２" Then i1 = 2
            If nitx(Fbs) = "３" Then i1 = 3
            If nitx(Fbs) = "４" Then i1 = 4
            If nitx(Fbs) = "５" Then i1 = 5
            If nitx(Fbs) = "６" Then i1 = 6
            If nitx(Fbs) = "７" Then i1 = 7

            If i1 >= 3 And i1 <= 6 Then

                クリス()
                disp()
                選手データ読む()
                色カラー()
                Dim slv As String = "－"
                Dim slv2 As String = ""

                ninki2 = ""
                hato3 = ""
                renban3 = ""

                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then

                    If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then

                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                            If hand7 > hand9 Then
                                レース結果0()
                                If atari = 1 Then slv = "的" Else slv = "－"
                                If atari2 = 1 Then slv2 = "的" Else slv2 = "－"
                                hi += 1


                            End If


                            kensaku = 0

                            ' The 中止 line uses a different layout: a full-width space, slv, the
                            ' word, then the nitx digit at the end.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"
                                ListBox4.Items.Add(hand10(handB).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & slv & renban2 & " " & nitx(Fbs))
                            Else
                                ListBox4.Items.Add(hand10(handB).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3))
                            End If
                            hbi = 1
                            ' hbi is only set to 1 here, and hansu is reused as the match count
                            ' shown in Label71.
                            hansu = hansu + 1

                            ' zc1 to zc4 count ren2n values of 1, 2, 3 and 4 or more, as fc to fc4
                            ' do in variant A.
                            If Val(ren2n) = 1 Then zc1 = zc1 + 1
                            If Val(ren2n) = 2 Then zc2 = zc2 + 1
                            If Val(ren2n) = 3 Then zc3 = zc3 + 1
                            If Val(ren2n) >= 4 Then zc4 = zc4 + 1
                        End If

                    End If
                End If

            End If
            ProgressBar1.Value = handB
        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = hanno
        ProgressBar1.Value = 0

        If hansu <> 0 Then
            Label71.Text = hansu & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If

        ListBox4.Sorted = True
        Fs = 1
        記録2()

        ListBox4.Focus()


        ' The file layout is the same as s5go.txx: a date line, then 13-character keys.
        upl = "c:" & File1 & "s3go.txx"

        hnsu = FreeFile()

        FileOpen(hnsu, upl, OpenMode.Output)
        PrintLine(hnsu, ptime)
        For hi = 0 To ListBox4.Items.Count - 1
            PrintLine(hnsu, ListBox4.Items(hi).ToString.Substring(0, 13))
        Next
        FileClose(hnsu)

        Cursor.Current = Cursors.Default

        クリス()
        kensaku = 0
        Timer1.Start()

        '******************製造部分終わる******************
    End Sub
    ''' <summary>
    ''' A click toggles the label between a 10-pixel strip at x 425 and a 250-pixel panel at x 182.
    ''' The current width alone decides which way it goes, so setting the width elsewhere changes
    ''' the next toggle.
    ''' </summary>
    Private Sub Label904_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label904.Click
        On Error Resume Next
        If Label904.Width = 10 Then
            Label904.Left = 182
            Label904.Width = 250
        Else
            Label904.Left = 425
            Label904.Width = 10
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Label904, for this label.
    ''' </summary>
    Private Sub Label903_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label903.Click
        On Error Resume Next
        If Label903.Width = 10 Then
            Label903.Left = 182
            Label903.Width = 250
        Else
            Label903.Left = 425
            Label903.Width = 10
        End If
    End Sub
    Private Sub Label902_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label902.Click
        On Error Resume Next
        If Label902.Width = 10 Then
            Label902.Left = 182
            Label902.Width = 250
        Else
            Label902.Left = 425
            Label902.Width = 10
        End If
    End Sub
    Private Sub Label901_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label901.Click
        On Error Resume Next
        If Label901.Width = 10 Then
            Label901.Left = 182
            Label901.Width = 250
        Else
            Label901.Left = 425
            Label901.Width = 10
        End If
    End Sub
    Private Sub Label900_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label900.Click
        On Error Resume Next
        If Label900.Width = 10 Then
            Label900.Left = 182
            Label900.Width = 250
        Else
            Label900.Left = 425
            Label900.Width = 10
        End If
    End Sub
    Private Sub Label899_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label899.Click
        On Error Resume Next
        If Label899.Width = 10 Then
            Label899.Left = 182
            Label899.Width = 250
        Else
            Label899.Left = 425
            Label899.Width = 10
        End If
    End Sub
    Private Sub ListBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox21.SelectedIndexChanged
    End Sub

    Private Sub Label704_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label704.Click
        隠す()
    End Sub

    ''' <summary>
    ''' Appends one CSV record for the selected ListBox4 line, together with the current shared
    ''' result fields and some label texts.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

        Dim time As String
        ' dtNow is not declared in this method, so the date comes from the outer value, not from
        ' the current time.
        time = dtNow.ToString("yyMMdd")


        Dim fn As Integer = FreeFile()
        Dim upl As String

        upl = "c:\mkt\fil\demeB.csv"

        ' Append mode adds the record to the end of the file and creates the file when it is
        ' absent.
        If IO.Directory.Exists(upl) Then
            FileOpen(fn, upl, OpenMode.Output)
        Else
            FileOpen(fn, upl, OpenMode.Append)
        End If

        Dim SelectIndex As Integer = ListBox4.SelectedIndex
        ' With no selection, or with the placeholder line selected, the file is closed and nothing
        ' is written.
        If SelectIndex < 0 OrElse ListBox4.Items(SelectIndex).ToString = "該当するレースはありません" Then
            FileClose(fn)
            Exit Sub
        End If
        ' Slices by offset. For "09:15 12# 03" these give "09:15", " 12#", " 0" and "03"; offsets
        ' 13 and 17 fall inside the padded renban2 column.
        Dim kei21 As String = ListBox4.Items(SelectIndex).ToString.Substring(0, 5)
        Dim kei6 As String = ListBox4.Items(SelectIndex).ToString.Substring(5, 4)
        Dim vba10 As String = ListBox4.Items(SelectIndex).ToString.Substring(9, 2)
        Dim vba5 As String = ListBox4.Items(SelectIndex).ToString.Substring(10, 2)
        Dim haka1 As String = ListBox4.Items(SelectIndex).ToString.Substring(13, 3)
        Dim haka2 As String = ListBox4.Items(SelectIndex).ToString.Substring(17, 3)

        ' Write emits each value as a quoted, comma-separated field. The closing WriteLine ends
        ' the record, so field order is the CSV column order.
        Write(fn, time)
        Write(fn, kei21)
        Write(fn, kei6)
        Write(fn, vba10)
        Write(fn, vba5)
        Write(fn, haka1)
        Write(fn, haka2)

        ' These are the shared fields and labels as last set by a scan or other routine, not
        ' values read from the selected line.
        Write(fn, Label22.Text)
        Write(fn, " " & renban2)
        Write(fn, ren2h)
        Write(fn, renban2n)
        Write(fn, " " & renban3)
        Write(fn, renban3h)
        Write(fn, renban3n)

        Write(fn, Label953.Text)
        Write(fn, syoub0)
        Write(fn, Label945.Text)
        WriteLine(fn, "")

        FileClose(fn)

        MsgBox("記録しました")

    End Sub
End Class
