' Two click handlers build a filtered list of races in ListBox4, and two small handlers move
' Panel10 sideways. Each search handler reuses a per-day cache file whose first line is the date
' as yyMMdd. When that header is not today's date, the handler reads rows from rtm.txt instead.
' For each row it loads shared form state through クリス and disp, filters on syoub (and, in
' Button51, on label values). It fetches results only for races whose time has passed, adds a
' fixed-width text line, and finally writes the sorted list back to the cache file. Because the
' handlers share module-level fields, each row resets them before use, and Timer1 stays stopped
' until the list and cache are written.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Lists rows whose syoub is 123 or 124 and which also pass the label thresholds checked below,
    ''' using z2go.txx as the day's cache.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When pass is 0, the handler shows a message and stops before touching the timer, the
        ' list or any file.
        If pass = 0 Then

            MsgBox("期限が切れました")
            Exit Sub

        End If

        ' From here on, any failing statement is skipped and execution carries on, so a bad row or
        ' a missing file leaves the affected variables holding their previous values instead of
        ' ending the search.
        On Error Resume Next
        ' Stopped so the timer cannot run while the shared fields are reused row by row; it is
        ' restarted at the very end.
        Timer1.Stop()
        ListBox4.Items.Clear()
        kenAB = "B123"

        Cursor.Current = Cursors.WaitCursor


        Fs = 1
        Dim j As Integer


        Dim ic As Integer
        Dim hh As Integer
        Dim b As Integer
        Dim c As Integer
        Dim bc As Integer
        Dim b2 As Integer
        Dim rr As Integer
        Dim Filrr As String
        Dim coen As String
        Dim Fn1 As String
        Dim ix As Integer
        Dim filename21 As String
        Dim FFn As Integer
        Dim renmini As String = ""
        Dim turedos As String
        Dim tureware As String
        Dim jsum As Integer
        Dim j2sum As Integer
        Dim j3sum As Integer
        Dim haisum As Integer
        Dim a As Integer
        Dim jsum0 As Integer
        Dim j2sum0 As Integer
        Dim j3sum0 As Integer
        Dim haisum0 As Integer
        Dim jrensan As Integer = ""
        Dim j2rensan As Integer = ""
        Dim j3rensan As Integer = ""
        Dim tyumoku As Integer = ""

        ListBox4.Items.Clear()

        Dim k1 As Integer
        Dim fss As String
        Dim nowt1 As DateTime
        Dim uraw6() As String
        Dim nowt As String
        Dim ud1 As Integer

        Dim nowdate As String
        Dim i As Integer = 0

        Dim readline1(500) As String
        Dim readline2(500) As String
        Dim Hirowb As String
        Dim ix2 As Integer
        Dim Filno As String
        Dim no As Integer
        Dim rensuu2 As Integer
        Dim no0 As String
        Dim tempr As String = ""
        Dim tempr2 As String = ""
        Dim Filrr2 As String = ""
        Dim k As Integer
        Dim readline21(500) As String
        nowt1 = DateTime.Now
        nowt = nowt1.ToString("HH:mm")
        ReDim uraw6(50)
        ReDim readline1(500)
        ReDim readline2(500)
        Dim Fbctb As String
        Dim gyou As Integer

        ' Today's date in the same form as the cache header, used to decide whether the cache is
        ' still current.
        nowdate = Format(Now, "yyMMdd")
        ' Cache lines go into readline1 from index 0, so index 0 is the date header and i ends as
        ' the line count; readline1 has slots 0 to 500.
        If System.IO.File.Exists("c:" & File1 & "z2go.txx") Then
            no = 0
            i = 0
            gyou = 0
            Fn1 = "c:" & File1 & "z2go.txx"
            FFn = FreeFile()

            FileOpen(FFn, Fn1, OpenMode.Input)

            While Not EOF(FFn)
                no0 = LineInput(FFn)

                Trace.WriteLine(no0)

                readline1(i) = no0
                i = i + 1
            End While
            FileClose(FFn)

            k = FreeFile()
        End If
        ' If there is no cache or it is from another day, rtm.txt is read instead, storing from
        ' index 1 because i is incremented first. gyou = 1 then shifts the loop end so the last
        ' row is included.
        If readline1(0) <> nowdate Then
            Dim jou As Integer = 0
            no = 0
            i = 0
            Fn1 = "c:" & File1 & "rtm.txt"
            FFn = FreeFile()

            ' Cleared so the loop condition sees only an error from this open; if the open fails,
            ' i stays 0 and the loop below runs no times.
            Err.Clear()
            FileOpen(FFn, Fn1, OpenMode.Input)

            While Err.Number = 0 AndAlso Not EOF(FFn)
                no0 = LineInput(FFn)
                i = i + 1
                Trace.WriteLine(no0)

                readline1(i) = no0
            End While
            FileClose(FFn)

            k = FreeFile()
            gyou = 1
        End If



        fss = "固定"

        Dim Frstar As Integer
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = i
        ProgressBar1.Value = 0
        Dim seisuu As Integer
        Dim Frsn As Integer

        b = 0
        seisuu = 0
        ' Worked bounds: a cache with a header and 3 rows gives i = 4 and gyou = 0, so ba runs 1
        ' to 3. An rtm.txt of 3 lines gives i = 3 and gyou = 1, so ba runs 1 to 3 as well.
        For ba = 1 To i - 1 + gyou
            kensaku = 2


            ' Columns 6-7 and 10-11 are read from the row. Lines written to the cache keep the
            ' same positions, because they start with five characters, a space, Filbc, "# " and
            ' Filrs, so cached rows parse like rtm.txt rows.
            Filbc = readline1(ba).Substring(6, 2)
            Filrs = readline1(ba).Substring(10, 2)

            ' The first five characters are taken as an HH:mm stamp and reduced to HHmm, matching
            ' coen built from the current time. Both are four fixed-width digits, so a string
            ' comparison orders them as times, e.g. "1405" > "1330".
            Hirowb = readline1(ba).Substring(0, 2) & readline1(ba).Substring(3, 2)
            coen = nowt.Substring(0, 2) & nowt.Substring(3, 2)
            Frstar = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If

            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' The shared result fields are cleared per row so values from the previous race cannot
            ' appear in this race's line.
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

            syoub2 = ""

            syoub2 = ""
            クリス()
            disp()

            ' syoub is read after クリス and disp have run for the current Fbs and Frs.
            If syoub = "123" Or syoub = "124" Then

                ' Zero-padded HH:mm strings compare correctly as text, e.g. "07:59" < "08:00", so
                ' ozu and ozu3 run only from 08:01 onward.
                If nowt > "08:00" Then
                    ozu()
                    ozu3()
                End If
                選手データ読む()
                色カラー()
                ' Empty values get a placeholder so the padded columns in the list line keep their
                ' width.
                If ozuno1 = "" Then
                    ozuno1 = "0.1"
                End If

                If syoub0 = "" Then
                    syoub0 = "0.1"
                End If
                If syoub = "123" Then
                End If
                If syoub2 = "123" Then
                End If
                If syoub = "132" Then
                End If
                If syoub2 = "132" Then
                End If
                If syoub.Substring(0, 2) = "13" Then
                End If
                If syoub0 <= 5 Then
                End If
                Dim feb As String = "－"

                Dim feb2 As String = ""
                ninki2 = ""

                hato3 = ""
                renban3 = ""
                ' A row is listed only if lsu(1) is at least 6, lmo(1) is over 30, lts(1) is at
                ' least 6 and shown in yellow, and both lhst values are 18 or less.
                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then
                    If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then
                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then
                            ' Results are fetched only once the race time is earlier than now. feb
                            ' becomes 的 when atari is 1, and seisuu counts the races checked this
                            ' way.
                            If coen > Hirowb Then

                                レース結果0()
                                If atari = 1 Then

                                    feb = "的"
                                Else
                                    feb = "－"

                                End If
                                If atari2 = 1 Then
                                    feb2 = "的"
                                Else
                                    feb2 = "－"

                                End If
                                seisuu = seisuu + 1
                            End If


                            kensaku = 0

                            ' A renban2 longer than four characters is listed as 中止 on a short
                            ' line, and no payout is summed for it.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"
                                ListBox4.Items.Add(readline1(ba).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & feb & renban2)

                            Else
                                ' Fixed PadLeft widths keep the columns aligned in the list and
                                ' keep the row's first twelve characters in the layout the parser
                                ' above expects.
                                ListBox4.Items.Add(readline1(ba).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)

                                ' Only ren2n values 1 to 3 are summed. The last character of ren2h
                                ' is dropped before Val, so "1230x" adds 1230 to jsum, shown in
                                ' Label907, and to the sum chosen by ren2n.
                                If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                                    Dim amet As String = Len(ren2h)
                                    amet = ren2h.Substring(0, amet - 1)
                                    jsum = jsum + Val(amet)
                                    Label907.Text = jsum
                                    If ren2n = 1 Then
                                        j2sum = j2sum + Val(amet)
                                    End If
                                    If ren2n = 2 Then
                                        j3sum = j3sum + Val(amet)
                                    End If
                                    If ren2n = 3 Then
                                        haisum = haisum + Val(amet)
                                    End If

                                    ' The ren3h amount is trimmed the same way, but its per-rank
                                    ' sums are also chosen by ren2n, not ren3n.
                                    amet = Len(ren3h)
                                    amet = ren3h.Substring(0, amet - 1)
                                    jsum0 = jsum0 + Val(amet)
                                    If ren2n = 1 Then
                                        j2sum0 = j2sum0 + Val(amet)
                                    End If
                                    If ren2n = 2 Then
                                        j3sum0 = j3sum0 + Val(amet)
                                    End If
                                    If ren2n = 3 Then
                                        haisum0 = haisum0 + Val(amet)
                                    End If
                                End If

                            End If
                            c = 1

                            b = b + 1

                            ' Listed rows are counted by ren2n: 1, 2, 3, and 4 or more each have
                            ' their own counter.
                            If Val(ren2n) = 1 Then
                                jrensan = jrensan + 1
                            End If
                            If Val(ren2n) = 2 Then
                                j2rensan = j2rensan + 1
                            End If
                            If Val(ren2n) = 3 Then
                                j3rensan = j3rensan + 1
                            End If
                            If Val(ren2n) >= 4 Then
                                tyumoku = tyumoku + 1
                            End If

                        End If


                    End If
                End If
            End If

            ' The bar runs up to i, so it reaches the end only on the rtm.txt path, where the last
            ' ba equals i.
            ProgressBar1.Value = ba
        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = i
        ProgressBar1.Value = 0
        ' b counts listed rows, including 中止 rows. With none, a placeholder line is added and is
        ' also written to the cache.
        If b <> 0 Then
            Label71.Text = b & " 件"

        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If


        ' Sorting is by text, and each line starts with its HH:mm stamp, so rows appear in time
        ' order.
        ListBox4.Sorted = True

        Fs = 1
        記録2()

        ListBox4.Focus()

        ' Rewrites the cache with today's date first, then every list line, so a later click on
        ' the same day reads these lines instead of rtm.txt.
        Fn1 = "c:" & File1 & "z2go.txx"
        k = FreeFile()
        FileOpen(k, Fn1, OpenMode.Output)

        PrintLine(k, nowdate)

        For ix = 0 To ListBox4.Items.Count - 1
            PrintLine(k, ListBox4.Items(ix))
        Next
        FileClose(k)
        Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        ' The timer resumes only after the cache has been written.
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Shifts Panel10 50 pixels left of the form edge; Button3_Click puts it back at 0.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs)
        Panel10.Left = -50
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

        Panel10.Left = 0

    End Sub

    ''' <summary>
    ''' Same search as Button51_Click, but with its own cache file s123.txx, a filter on syoub being
    ''' exactly 123, no label thresholds, and a marker column in place of the ozuno1 value.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Button22 turns orange even when the pass check below then stops the handler.
        Me.Button22.BackColor = Color.Orange

        If pass = 0 Then

            MsgBox("期限が切れました")
            Exit Sub

        End If

        On Error Resume Next
        Timer1.Stop()
        ListBox4.Items.Clear()


        Dim kens As String
        Cursor.Current = Cursors.WaitCursor


        Fs = 1
        Dim Fn0 As String
        Dim Fn1 As String
        Dim j As Integer
        Dim b As Integer
        Dim c As Integer
        Dim ac As Integer
        Dim bc As Integer
        Dim b2 As Integer
        Dim rr As Integer
        Dim Filrr As String
        Dim coen As String
        Dim ix As Integer
        Dim filename21 As String
        Dim FFn As Integer
        Dim renmini As String = ""
        Dim turedos As String
        Dim tureware As String
        Dim jsum As Integer
        Dim j2sum As Integer
        Dim j3sum As Integer
        Dim haisum As Integer
        Dim a As Integer
        Dim jsum0 As Integer
        Dim j2sum0 As Integer
        Dim j3sum0 As Integer
        Dim haisum0 As Integer
        Dim jrensan As Integer = ""
        Dim j2rensan As Integer = ""
        Dim j3rensan As Integer = ""
        Dim tyumoku As Integer = ""

        ListBox4.Items.Clear()

        Dim k1 As Integer
        Dim fss As String
        Dim nowt1 As DateTime
        Dim uraw6() As String
        Dim nowt As String
        Dim ud1 As Integer
        Dim sen As Integer
        Dim ss As String
        Dim nowdate As String

        Dim i As Integer = 0
        Dim no0 As String

        Dim readline1(500) As String
        Dim readline2(500) As String
        Dim Hirowb As String
        Dim ix2 As Integer
        Dim Filno As String
        Dim no As Integer
        Dim rensuu2 As Integer

        Dim tempr As String = ""
        Dim tempr2 As String = ""
        Dim Filrr2 As String = ""
        Dim k As Integer
        Dim readline21(500) As String
        Dim hei As String
        nowt1 = DateTime.Now
        nowt = nowt1.ToString("HH:mm")
        ReDim uraw6(50)
        ReDim readline1(500)
        ReDim readline2(500)
        Dim Fbctb As String
        Dim gyou As Integer

        ' Overwritten with "C" for every row inside the loop.
        kenAB = "z123-"
        nowdate = Format(Now, "yyMMdd")
        ' Same date-keyed cache logic as above: rows at index 0 up when current, otherwise rtm.txt
        ' from index 1 with gyou = 1.
        If System.IO.File.Exists("c:" & File1 & "s123.txx") Then
            no = 0
            i = 0
            gyou = 0
            Fn1 = "c:" & File1 & "s123.txx"
            FFn = FreeFile()

            FileOpen(FFn, Fn1, OpenMode.Input)

            While Not EOF(FFn)
                no0 = LineInput(FFn)

                Trace.WriteLine(no0)

                readline1(i) = no0
                i = i + 1
            End While
            FileClose(FFn)

            k = FreeFile()
        End If
        If readline1(0) <> nowdate Then
            Dim jou As Integer = 0
            no = 0
            i = 0
            Fn1 = "c:" & File1 & "rtm.txt"
            FFn = FreeFile()

            Err.Clear()
            FileOpen(FFn, Fn1, OpenMode.Input)

            While Err.Number = 0 AndAlso Not EOF(FFn)
                no0 = LineInput(FFn)
                i = i + 1
                Trace.WriteLine(no0)

                readline1(i) = no0
            End While
            FileClose(FFn)

            k = FreeFile()

            gyou = 1

        End If


        fss = "固定"

        Dim syoubs As String
        syoubs = ""

        Dim Frstar As Integer
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = i
        ProgressBar1.Value = 0
        Dim seisuu As Integer
        Dim feb As String
        Dim feb2 As String

        b = 0
        seisuu = 0
        ' Same bounds as the loop in Button51_Click, e.g. 3 rtm.txt lines give i = 3 and rows 1 to
        ' 3.
        For rr = 1 To i - 1 + gyou
            kensaku = 2

            Filbc = readline1(rr).Substring(6, 2)

            Filrs = readline1(rr).Substring(10, 2)

            Hirowb = readline1(rr).Substring(0, 2) & readline1(rr).Substring(3, 2)
            coen = nowt.Substring(0, 2) & nowt.Substring(3, 2)
            Frstar = Rsn(Val(Filbc), Val(Filrs))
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

            syoub2 = ""
            syoub2 = ""
            クリス()
            disp()
            syoubs = "123"
            kenAB = "C"
            ' Only exact 123 rows pass, and every one of them is listed, with no further label
            ' checks.
            If syoub = syoubs Then

                ' Only ozu3 runs here, and only after 08:00.
                If nowt > "08:00" Then

                    ozu3()
                End If

                選手データ読む()
                色カラー()
                ' The placeholder is "1.1" here, and ozuno1 is replaced just below anyway.
                If ozuno1 = "" Then
                    ozuno1 = "1.1"
                End If

                If syoub0 = "" Then
                    syoub0 = "1.1"
                End If
                If syoub0 <= 5 Then
                End If

                ' Inside this block syoub is "123", so both digits are always found and ozuno1
                ' becomes "*--". It is upgraded to "***" when syoub2 also contains a 2, e.g.
                ' syoub2 "213".
                If syoub.IndexOf("1") >= 0 And syoub.IndexOf("2") >= 0 Then
                    ozuno1 = "*--"
                End If
                If syoub2.IndexOf("2") >= 0 And syoub.IndexOf("2") >= 0 Then
                    ozuno1 = "***"
                End If


                feb = "－"
                feb2 = ""
                ninki2 = ""

                hato3 = ""
                renban3 = ""
                ' As above, results are fetched only for races whose HHmm time is earlier than
                ' now.
                If coen > Hirowb Then

                    レース結果0()
                    If atari = 1 Then

                        feb = "的"
                    Else
                        feb = "－"

                    End If
                    If atari2 = 1 Then
                        feb2 = "的"
                    Else
                        feb2 = "－"

                    End If
                    seisuu = seisuu + 1
                End If


                kensaku = 0
                ' Rows with a long renban2 get the short 中止 line and add nothing to the payout
                ' sums.
                If Len(renban2) > 4 Then
                    renban2 = "中止"
                    ListBox4.Items.Add(readline1(rr).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & feb & renban2)

                Else
                    ListBox4.Items.Add(readline1(rr).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)

                    ' Same trimming of the last character before Val, with sums chosen by ren2n
                    ' from 1 to 3.
                    If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                        Dim amet As String = Len(ren2h)
                        amet = ren2h.Substring(0, amet - 1)
                        jsum = jsum + Val(amet)
                        Label907.Text = jsum
                        If ren2n = 1 Then
                            j2sum = j2sum + Val(amet)
                        End If
                        If ren2n = 2 Then
                            j3sum = j3sum + Val(amet)
                        End If
                        If ren2n = 3 Then
                            haisum = haisum + Val(amet)
                        End If

                        amet = Len(ren3h)
                        amet = ren3h.Substring(0, amet - 1)
                        jsum0 = jsum0 + Val(amet)
                        If ren2n = 1 Then
                            j2sum0 = j2sum0 + Val(amet)
                        End If
                        If ren2n = 2 Then
                            j3sum0 = j3sum0 + Val(amet)
                        End If
                        If ren2n = 3 Then
                            haisum0 = haisum0 + Val(amet)
                        End If
                    End If

                End If
                c = 1

                b = b + 1

                ' The ren2n counters are kept for each listed row, as in Button51_Click.
                If Val(ren2n) = 1 Then
                    jrensan = jrensan + 1
                End If
                If Val(ren2n) = 2 Then
                    j2rensan = j2rensan + 1
                End If
                If Val(ren2n) = 3 Then
                    j3rensan = j3rensan + 1
                End If
                If Val(ren2n) >= 4 Then
                    tyumoku = tyumoku + 1
                End If

            End If

            ProgressBar1.Value = rr
        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = i
        ProgressBar1.Value = 0
        ' The count shown in Label71 includes 中止 rows; an empty search writes the placeholder line
        ' into s123.txx.
        If b <> 0 Then
            Label71.Text = b & " 件"

        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If


        ListBox4.Sorted = True

        Fs = 1
        記録2()

        ListBox4.Focus()

        ' Writes the date header and the sorted lines, so the next same-day click rebuilds from
        ' this list instead of rtm.txt.
        Fn1 = "c:" & File1 & "s123.txx"
        k = FreeFile()
        FileOpen(k, Fn1, OpenMode.Output)

        PrintLine(k, nowdate)

        For ix = 0 To ListBox4.Items.Count - 1
            PrintLine(k, ListBox4.Items(ix))
        Next
        FileClose(k)
        Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        Timer1.Start()

    End Sub


End Class
