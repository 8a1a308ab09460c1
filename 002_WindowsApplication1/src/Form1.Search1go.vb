' Filters a day's list of timed records against fixed limits and writes the matching rows into
' ListBox4. The list comes from a per-search cache file when that file's first line holds today's
' yyMMdd date, and from rtm.txt otherwise. For each record the form-level fields Filbc, Filrs, Fbs
' and Frs are set from fixed character positions, shared result fields are cleared, and helper
' routines are called before the first entries of the control arrays are tested. 検索１号 writes its
' own cache back, so a later run on the same day reads only the rows it listed before. 記録2 keeps a
' day counter in a monthly random-access file.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists only records whose time is later than now, testing index 1 of the control arrays, and
    ''' adds up the trailing numbers of renban2h and ren3h by the value of ren2n.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs)
        Dim rr As Integer
        Dim fp As Integer
        Dim fo1 As Integer
        Dim pp1 As Integer
        Dim pp2 As Integer
        Dim pp3 As Integer
        Dim LINE1 As String
        Dim FN1 As String
        Dim FN2 As Integer
        Dim LINE2 As String
        Dim br As Integer
        Dim rc As Integer
        Dim tt1 As Integer
        Dim tt2 As Integer
        Dim tt3 As Integer
        Dim ren1 As Integer
        Dim ren1h As Integer
        Dim rrx As String
        Dim fr1 As String
        Dim fr2 As Integer
        Dim fr3 As Integer
        Dim fr4 As String
        Dim Timx As String
        Dim KKK As Integer
        Dim tx As String
        Dim i As Integer
        ' recdat holds indices 0 through 500, so a source file can supply at most 501 lines.
        Dim ardat(50) As String
        Dim Tim2 As String
        Dim yan As String
        Dim inpt As String
        Dim Tim1 As String
        Dim recdat(500) As String
        Dim omotedat(500) As String
        Dim yrm As String
        Dim TimNow1 As String
        Dim ZZZ As Integer
        Dim ordr As Integer
        Dim renban As Integer
        Dim renban1号 As Integer
        Dim renban2号 As Integer
        Dim renban3号 As Integer
        Dim ren3hh As Integer
        Dim ren3h1号 As Integer
        Dim ren3h2号 As Integer
        Dim ren3h3号 As Integer
        ' The "HH:mm" text is compared as a string with each record's first five characters; the
        ' fixed two-digit fields make string order match time order.
        Timx = DateTime.Now.ToString("HH:mm")
        ' Nothing is cleared or shown when pass is 0.
        If pass = 0 Then Exit Sub
        kenAB = "A"
        pp1 = 0
        rc = 0
        pp3 = 0
        ren1 = 0

        ' From here on a failing statement, such as Substring on a short line, is skipped and
        ' execution moves on to the next statement.
        On Error Resume Next
        Label773.Text = "1号艇"
        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = Cursors.WaitCursor
        Fs = 1
        ListBox4.Items.Clear()
        Tim1 = ""
        yan = ""
        tx = ""
        yrm = ""

        ' A cache file counts as current only when its first line equals this six-character yyMMdd
        ' text.
        TimNow1 = Format(Now, "yyMMdd")

        ' The cache keeps the date in recdat(0) and the records in recdat(1) onward, so rr ends as
        ' the line count including the date line.
        If IO.File.Exists("c:" & File1 & "s2go.txx") Then
            KKK = 0
            rr = 0
            FN1 = "c:" & File1 & "s2go.txx"
            FN2 = FreeFile()
            FileOpen(FN2, FN1, OpenMode.Input)
            Do While Not EOF(FN2)
                LINE1 = LineInput(FN2)
                Trace.WriteLine(LINE1)
                recdat(rr) = LINE1
                rr += 1
            Loop
            FileClose(FN2)
            fo1 = FreeFile()

        End If

        ' This also holds when no cache file was read, since recdat(0) is then still Nothing and
        ' does not equal the date text.
        If recdat(0) <> TimNow1 Then
            pp1 = 0
            KKK = 0
            rr = 0

            FN1 = "c:" & File1 & "rtm.txt"
            FN2 = FreeFile()
            FileOpen(FN2, FN1, OpenMode.Input)

            ' Lines from rtm.txt are stored from recdat(1) because rr is raised before each store;
            ' recdat(0) keeps whatever the cache held, and rr ends equal to the record count.
            Do While IO.File.Exists(FN1) AndAlso Not EOF(FN2)
                LINE1 = LineInput(FN2)

                rr = rr + 1
                Trace.WriteLine(LINE1)
                recdat(rr) = LINE1
            Loop
            FileClose(FN2)
            fo1 = FreeFile()

        End If

        inpt = "固定"
        ProgressBar1.Minimum = 0
        ' With a current cache, rr is one more than the record count; either way the loop below
        ' sets Value to at most rr.
        ProgressBar1.Maximum = rr
        ProgressBar1.Value = 0
        br = 0

        tt1 = 0
        Tim1 = System.DateTime.Now.ToString(1)

        ' Tim1 is one hour after the current time, and Timx is the time when the click began.
        Tim1 = DateTime.Now.AddHours(1).ToString("HH:mm")

        ' This evens out the two load paths: with rtm.txt, 3 lines give rr = 3, raised to 4, so
        ' pp2 runs 1 to 3; a cache with a date line and 3 records gives rr = 4 and the same range.
        If recdat(0) <> TimNow1 Then rr = rr + 1
        For pp2 = 1 To rr - 1
            kensaku = 2
            ' Records whose "HH:mm" is not later than the click time are skipped entirely, apart
            ' from the progress update.
            If Timx < recdat(pp2).Substring(0, 5) Then
                ' When a record is more than an hour ahead, the bar is set back to 0 before pp2 is
                ' written into it again at the end of the pass.
                If Tim1 < recdat(pp2).Substring(0, 5) Then
                    ProgressBar1.Value = 0
                End If
                ' Records use a fixed layout: time at characters 0–4, Filbc at 6–7 and Filrs at
                ' 10–11, the layout that 検索１号 writes into its cache.
                Filbc = recdat(pp2).Substring(6, 2)
                Filrs = recdat(pp2).Substring(10, 2)
                ' tx and yan hold the record time and the current time as four-digit "HHmm" text,
                ' for example "09:45" becomes "0945".
                tx = recdat(pp2).Substring(0, 2) & recdat(pp2).Substring(3, 2)
                yan = Timx.Substring(0, 2) & Timx.Substring(3, 2)
                ordr = Rsn(Val(Filbc), Val(Filrs))
                ' A one-character Filrs is padded to two characters only after Rsn has read its
                ' numeric value.
                If Len(Filrs) = 1 Then
                    Filrs = "0" & Filrs
                End If

                Fbs = Filbc
                Frs = Filrs

                Label1271.Text = Fbs
                Label1269.Text = Frs

                ' The shared result fields are cleared before the helper calls, so values from the
                ' previous record cannot reach this record's row or totals.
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
                選手データ読む()
                オッズ旧()
                ' The text "123" in syoub or syoub2 is shown as a star in the row.
                If syoub = "123" Then syoub = " ★"
                If syoub2 = "123" Then syoub2 = " ★"
                ' syoub0 is converted with CDbl, so a value of 5 or less is replaced by a hollow
                ' star marker.
                If CDbl(syoub0) <= 5 Then
                    syoub0 = " ☆"

                End If

                rrx = "－"
                fr1 = ""
                ninki2 = ""
                hato3 = ""
                renban3 = ""
                ren3h = ""
                ren3n = ""
                renban2h = ""
                ' A row is listed only when all six limits hold for index 1: lsu and lts at least
                ' 6, lmo and lfn above 30, and both lhst values at most 18.
                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then
                    If Val(lts(1).Text) >= 6 And Val(lfn(1).Text) > 30 Then
                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then
                            If yan > tx Then

                                If atari = 1 Then
                                    rrx = "的"
                                Else
                                    rrx = "－"

                                End If

                                If atari2 = 1 Then
                                    fr1 = "的"
                                Else
                                    fr1 = "－"

                                End If
                                tt2 = tt2 + 1
                            End If

                            ' Whatever the branch above set, fr1 starts again at "----" here, and
                            ' only ninki2 of 3 or less turns it into "的中"; the later ranges keep
                            ' "----".
                            fr1 = "----"
                            If ninki2 <= 3 Then
                                fr1 = "的中"
                            End If


                            If ninki2 >= 4 And ninki2 <= 6 Then
                                fr1 = "----"
                            End If

                            If ninki2 >= 7 And ninki2 <= 9 Then
                                fr1 = "----"
                            End If

                            If ninki2 > 9 Then
                                fr1 = "----"
                            End If

                            ' tt1 counts rows whose fr1 became "的中".
                            If fr1 = "的中" Then tt1 = tt1 + 1

                            kensaku = 0

                            fr4 = "－"
                            ' A four-character ren2n is cut to its first character, and fr4 shows
                            ' "的" only when that digit is 1, 2 or 3.
                            If Len(ren2n) = 4 Then
                                ren2n = ren2n.Substring(0, 1)
                                If Val(ren2n) < 4 And Val(ren2n) > 0 Then
                                    fr4 = "的"
                                End If
                            Else
                                fr4 = "－"
                            End If

                            ' pp1, rc, pp3 and ren1 tally listed rows by the value of ren2n: 1, 2,
                            ' 3, and 4 or more.
                            If Val(ren2n) = 1 Then
                                pp1 = pp1 + 1
                            End If
                            If Val(ren2n) = 2 Then
                                rc = rc + 1
                            End If
                            If Val(ren2n) = 3 Then
                                pp3 = pp3 + 1
                            End If
                            If Val(ren2n) >= 4 Then
                                ren1 = ren1 + 1
                            End If
                            Dim ren1w As String
                            ' A renban2 longer than four characters is replaced by "中止", and three
                            ' rows with that text are added in place of the detailed row.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"
                                ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & renban2.PadLeft(6))
                                ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3))

                                ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & rrx & renban2)

                            Else
                                ' The detailed row begins with the same 12 characters as the other
                                ' rows: time, space, Filbc, "# ", Filrs.
                                ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)

                                ' Amounts are added only when ren2n is 1, 2 or 3; the comparisons
                                ' with 1, 2 and 3 below convert ren2n to a number.
                                If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                                    ren1w = Len(renban2h)
                                    ' The last character of renban2h is dropped and Val reads the
                                    ' leading number of the rest, so "450x" adds 450 to renban and
                                    ' to the total for that ren2n value.
                                    ren1w = renban2h.Substring(0, ren1w - 1)
                                    renban = renban + Val(ren1w)
                                    Label907.Text = renban
                                    If ren2n = 1 Then
                                        renban1号 = renban1号 + Val(ren1w)
                                    End If
                                    If ren2n = 2 Then
                                        renban2号 = renban2号 + Val(ren1w)
                                    End If
                                    If ren2n = 3 Then
                                        renban3号 = renban3号 + Val(ren1w)
                                    End If
                                    ren1w = Len(ren3h)
                                    ren1w = ren3h.Substring(0, ren1w - 1)
                                    ren3hh = ren3hh + Val(ren1w)
                                    If ren2n = 1 Then
                                        ren3h1号 = ren3h1号 + Val(ren1w)
                                    End If
                                    If ren2n = 2 Then
                                        ren3h2号 = ren3h2号 + Val(ren1w)
                                    End If
                                    If ren2n = 3 Then
                                        ren3h3号 = ren3h3号 + Val(ren1w)
                                    End If
                                End If
                            End If

                            KKK = 1

                            br = br + 1

                        End If
                    End If
                End If
            End If
            ProgressBar1.Value = pp2

        Next
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = rr
        ProgressBar1.Value = 0
        ' br counts listed records, not list rows, because the "中止" case adds three rows for one
        ' record.
        If br <> 0 Then
            Label772.Text = br & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Sorting sorts rows by their leading "HH:mm" text, which puts them in time order.
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()
        ProgressBar1.Value = 0

        Cursor.Current = Cursors.Default
        クリス()

        kensaku = 0

    End Sub
    ''' <summary>
    ''' Advances a day counter in a monthly random-access file, where record 1 holds the counters
    ''' and later records hold one date per day.
    ''' </summary>
    Sub 記録2()
        On Error Resume Next
        Dim ren As Integer
        Dim ren1 As Integer
        Dim ren2 As Integer
        Dim xf As Integer
        Dim Teming As Integer
        Dim dc As DataCell2 = New DataCell2
        Dim xx As Integer

        xf = FreeFile()

        Dim fre As String
        Dim hiduke As String
        Dim yobi As String
        fre = DateTime.Now.ToString("yyMM")
        hiduke = DateTime.Now.ToString("yyMMdd")
        yobi = Today.ToString("ddd")
        ' The yyMM text is converted to an Integer and back into text for the file name, together
        ' with kenAB.
        ren = fre
        ' Each record is Len(dc) bytes long, so record n starts at byte (n − 1) × Len(dc) + 1.
        FileOpen(1, ("C:\mkt\fil\sk\" & kenAB & ren & ".dat"), OpenMode.Random, , , Len(dc))
        FileGet(xf, dc, 1) '１レコードを読み込み

        ' Header fields: a1 is nonzero once the file has been started, b2 is the last record
        ' number used, and c3 is the day of the month of the last call.
        ren1 = sjis.GetString(dc.a1)
        ren2 = sjis.GetString(dc.b2)
        Teming = sjis.GetString(dc.c3)

        ' Characters 5–6 of yyMMdd are the day of the month.
        xx = Val(Mid(hiduke, 5, 2))
        ' A second call on the same day keeps ren2, so it rewrites the same record. A new day in a
        ' fresh file starts at record 2, and in a started file it moves to the next record; stored
        ' counts of 5 and day 14, called on day 15, give record 6.
        If xx = Teming Then
            ren2 = ren2
        Else
            If ren1 = 0 Then
                ren2 = 2
                ren1 = 2
            Else
                ren2 = ren2 + 1
            End If
        End If

        ' The header is written back first so that the next call sees the updated record number
        ' and day.
        dc.a1 = sjis.GetBytes(ren1)
        dc.b2 = sjis.GetBytes(ren2)
        dc.c3 = sjis.GetBytes(xx)
        FilePut(xf, dc, 1) 'レコード書き出し
        ' Only a1 is replaced; b2 and c3 keep the header values in the day record.
        dc.a1 = sjis.GetBytes(hiduke & yobi)

        ' FileClose with no arguments closes every file opened with FileOpen.
        FilePut(1, dc, ren2) 'レコード書き出し
        FileClose()
    End Sub

    ''' <summary>
    ''' Runs the search over all records of the day and lists those that pass the index-1 limits,
    ''' calling レース結果0 for records whose time has passed. Timer1 is paused while it runs, and the
    ''' listed rows are saved as the day's cache.
    ''' </summary>
    Sub 検索１号()
        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If

        Dim Timx As String
        Dim yan As String
        Dim Tim1 As String
        Dim Tim2 As String
        Dim KKK As Integer
        Dim i As Integer
        Dim tt As Integer
        Dim ardat(50) As String
        Dim tx As String
        Dim FN1 As String
        Dim FN2 As Integer
        Dim LINE1 As String
        Dim LINE2 As String
        Dim pp1 As Integer
        Dim pp2 As Integer
        Dim pp3 As Integer
        Dim rr As Integer
        Dim fp As Integer
        Dim fo1 As Integer
        Dim br As Integer
        Dim rc As Integer
        Dim tt1 As Integer
        Dim tt2 As Integer
        Dim tt3 As Integer
        Dim ren1 As Integer
        Dim ren1h As Integer
        Dim rrx As String
        Dim fr1 As String
        Dim fr2 As Integer
        Dim fr3 As Integer
        Dim fr4 As String
        Dim yrm As String


        Dim inpt As String
        Dim recdat(500) As String
        Dim omotedat(500) As String
        Dim TimNow1 As String
        Dim ZZZ As Integer
        Dim xdat() As String
        Dim yy As Integer
        Dim ordr As Integer

        On Error Resume Next
        ' Timer1 stays stopped until the very end, after the cache file has been rewritten.
        Timer1.Stop()

        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = Cursors.WaitCursor
        Fs = 1
        ListBox4.Items.Clear()
        Timx = DateTime.Now.ToString("HH:mm")
        Tim1 = ""
        yan = ""
        tx = ""
        yrm = ""

        TimNow1 = Format(Now, "yyMMdd")

        ' Same loading rules as Button22_Click, but with the cache named 1go.txx.
        If IO.File.Exists("c:" & File1 & "1go.txx") Then
            KKK = 0
            rr = 0
            FN1 = "c:" & File1 & "1go.txx"
            FN2 = FreeFile()
            FileOpen(FN2, FN1, OpenMode.Input)
            Do While Not EOF(FN2)
                LINE1 = LineInput(FN2)
                Trace.WriteLine(LINE1)
                recdat(rr) = LINE1
                rr += 1
            Loop
            FileClose(FN2)
            fo1 = FreeFile()
        End If

        If recdat(0) <> TimNow1 Then
            pp1 = 0
            KKK = 0
            rr = 0

            FN1 = "c:" & File1 & "rtm.txt"
            FN2 = FreeFile()
            FileOpen(FN2, FN1, OpenMode.Input)

            Do While IO.File.Exists(FN1) AndAlso Not EOF(FN2)
                LINE1 = LineInput(FN2)

                rr = rr + 1
                Trace.WriteLine(LINE1)
                recdat(rr) = LINE1
            Loop
            FileClose(FN2)
            fo1 = FreeFile()

        End If

        inpt = "固定"
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = rr
        ProgressBar1.Value = 0
        br = 0

        tt1 = 0

        If recdat(0) <> TimNow1 Then rr = rr + 1
        ' There is no time-of-day filter here: every loaded record is evaluated.
        For pp2 = 1 To rr - 1
            kensaku = 2

            Filbc = recdat(pp2).Substring(6, 2)
            Filrs = recdat(pp2).Substring(10, 2)
            tx = recdat(pp2).Substring(0, 2) & recdat(pp2).Substring(3, 2)
            yan = Timx.Substring(0, 2) & Timx.Substring(3, 2)
            ordr = Rsn(Val(Filbc), Val(Filrs))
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

            haito3 = ""
            クリス()
            disp()
            選手データ読む()
            色カラー()
            rrx = "－"
            fr1 = ""
            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ren2 = ""
            ren2h = ""
            ren2n = ""
            If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then
                ' In place of the lfn limit, lts(1) must also have a yellow background as it
                ' stands after 色カラー runs.
                If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then
                    If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then
                        ' Times are compared numerically as HHmm, so only records earlier than now
                        ' reach レース結果0; for example 1030 > 0945.
                        If Val(yan) > Val(tx) Then
                            レース結果0()

                            If atari = 1 Then
                                rrx = "的"
                            Else
                                rrx = "－"
                            End If

                            If atari2 = 1 Then
                                fr1 = "的"
                            Else
                                fr1 = "－"
                            End If

                            tt2 = tt2 + 1
                        End If
                        If fr1 = "的中" Then tt1 = tt1 + 1

                        kensaku = 0

                        fr4 = "  "

                        If Val(ninki2) < 4 And Val(ninki2) > 0 Then
                            fr4 = "  "
                        End If

                        If Val(ninki2) < 7 And Val(ninki2) > 3 Then
                            fr4 = "  "
                        End If

                        If Val(ninki2) < 10 And Val(ninki2) > 6 Then
                            fr4 = "  "
                        End If

                        ' A renban2 longer than four characters is listed as "中止" after rrx.
                        If Len(renban2) > 4 Then
                            renban2 = "中止"
                            ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & rrx.PadLeft(3) & renban2.PadLeft(6))
                        Else
                            ListBox4.Items.Add(recdat(pp2).Substring(0, 5) & " " & Filbc & "# " & Filrs & ren2.PadLeft(5) & " " & ren2n.PadLeft(6) & ren2h.PadLeft(7) & fr4.PadLeft(3) & ren3.PadLeft(6) & ren3h.PadLeft(7))
                        End If

                        KKK = 1

                        br = br + 1
                        ' The ren2n tallies are updated after the row is added.
                        If Val(ren2n) = 1 Then
                            pp1 = pp1 + 1
                        End If
                        If Val(ren2n) = 2 Then
                            rc = rc + 1
                        End If
                        If Val(ren2n) = 3 Then
                            pp3 = pp3 + 1
                        End If
                        If Val(ren2n) >= 4 Then
                            ren1 = ren1 + 1
                        End If
                    End If
                End If
            End If
            ProgressBar1.Value = pp2

        Next
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = rr
        ProgressBar1.Value = 0
        If br <> 0 Then
            Label71.Text = br & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()

        ' The cache is rewritten on every run, replacing the earlier file, so a later run on the
        ' same day reads only these rows.
        FN1 = "c:" & File1 & "1go.txx"
        FN2 = FreeFile()
        FileOpen(FN2, FN1, OpenMode.Output)

        ' The first line stores today's date, which marks the cache as current for the check made
        ' when the next search loads.
        PrintLine(FN2, TimNow1)
        For yy = 0 To ListBox4.Items.Count - 1

            ' The first 13 characters of a row keep the time at 0–4, Filbc at 6–7 and Filrs at
            ' 10–11, the positions the loader reads; the rows are written in sorted order.
            PrintLine(FN2, ListBox4.Items(yy).ToString.Substring(0, 13))

        Next
        FileClose(FN2)
        Cursor.Current = Cursors.Default
        クリス()

        kensaku = 0
        ' The timer restarts only after the cache file has been closed.
        Timer1.Start()
    End Sub
End Class
